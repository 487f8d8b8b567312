' Declares the window's controls and a set of database fields for the partial class Form9. The
' controls mostly come in groups that share a name stem: an optional CheckBox, NumericUpDown
' fields ending in x and y, often a third ending in groesse, and Labels beside them. The database
' members use the provider-neutral System.Data.Common base types, so they can hold either OleDb or
' SqlClient objects, matching the two provider namespaces imported here. No connection is opened
' and no command runs here; these fields only give the class's methods shared places to keep such
' objects.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports Zen
Imports Zen.Barcode

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is declared WithEvents, so a method with a Handles clause naming the
    ''' field is wired to whatever control the field holds. Reassigning the field detaches those
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' cblogo's group has four NumericUpDown fields, forming two x/y pairs
    ''' (numlogoliobx/numlogolioby and numlogoreobx/numlogoreoby), unlike the single x/y pair of
    ''' most other groups.
    ''' </summary>
    Friend WithEvents cblogo As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal clamped to the control's Minimum and Maximum. Code reading
    ''' these coordinates gets a Decimal and needs a conversion where an Integer or Single is
    ''' expected.
    ''' </summary>
    Friend WithEvents numlogoliobx As System.Windows.Forms.NumericUpDown
    Friend WithEvents numlogolioby As System.Windows.Forms.NumericUpDown
    Friend WithEvents numlogoreoby As System.Windows.Forms.NumericUpDown
    Friend WithEvents numlogoreobx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can change these
    ''' controls directly without Invoke. It only fires while Enabled is True.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbabsenderleiste As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cbabsenderleiste group pairs Numabsleistex/Numabsleistey with Numabsgroesse, whose stem
    ''' is shorter. A text search for "absleiste" misses the size field.
    ''' </summary>
    Friend WithEvents Numabsleistey As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numabsleistex As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Numabsgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Numfirma, Numname, Numstadt and Numstr groups each have x, y and groesse fields but no
    ''' CheckBox of their own among these declarations.
    ''' </summary>
    Friend WithEvents Numfirmagroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Numfirmay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numfirmax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numnamegroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Numnamey As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numnamex As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numstadtgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Numstadty As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numstadtx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numstrgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Numstry As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numstrx As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' numvatx is an x field with no matching y or groesse field. The numempfaengervat group
    ''' further down is a separate set.
    ''' </summary>
    Friend WithEvents numvatx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label128 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox30, CheckBox31 and CheckBox32 keep designer default names. The name does not tie any
    ''' of them to a group, so check where each is read before moving or renaming one.
    ''' </summary>
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents numprojektgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents numprojekty As System.Windows.Forms.NumericUpDown
    Friend WithEvents numprojektx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents extratextfeldgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents extratextfeldy As System.Windows.Forms.NumericUpDown
    Friend WithEvents extratextfeldx As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Numfalz group has one shared x value, Numfalzx, and two y values, Numfalz1y and
    ''' Numfalz2y.
    ''' </summary>
    Friend WithEvents Numfalzx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numfalz1y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numfalz2y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' abstrennzeichen is the only TextBox declared here. Its Text is an arbitrary string, possibly
    ''' empty, unlike the range-limited NumericUpDown values around it.
    ''' </summary>
    Friend WithEvents abstrennzeichen As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cbmenge, cbpos, cbpreis, cbrabatt and cbeinzelpreis groups each pair a CheckBox with an
    ''' x field and a groesse field but no y field. The einzelsteuer group has the same x and
    ''' groesse pair without a CheckBox.
    ''' </summary>
    Friend WithEvents cbmenge As System.Windows.Forms.CheckBox
    Friend WithEvents cbpos As System.Windows.Forms.CheckBox
    Friend WithEvents numposx As System.Windows.Forms.NumericUpDown
    Friend WithEvents nummengex As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents posgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents mengegroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents einzelsteuergroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents numeinzelsteuerx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents cbpreis As System.Windows.Forms.CheckBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents preisgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents numpreisx As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbrabatt As System.Windows.Forms.CheckBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents rabattgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents numrabattx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' gesamtpreisprozeilegroesse is a size field with no x or y field sharing its stem.
    ''' </summary>
    Friend WithEvents gesamtpreisprozeilegroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents numempfaengertelefony As System.Windows.Forms.NumericUpDown
    Friend WithEvents numempfaengertelefonx As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Numlochx and Numlochy sit alongside cbloch as well as the default-named CheckBox35 and
    ''' CheckBox36.
    ''' </summary>
    Friend WithEvents Numlochy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numlochx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents cbloch As System.Windows.Forms.CheckBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents einzelpreisgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents numeinzelpreisx As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbeinzelpreis As System.Windows.Forms.CheckBox
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents numgesamtbetragvonlinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents lblbrutto As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents numproduktbildx As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbproduktbild As System.Windows.Forms.CheckBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents produktbildgroesse As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The cbproduktbild group has an x field and a size field, but no y field, plus this
    ''' PictureBox. Assigning a new Image to a PictureBox does not dispose the previous image.
    ''' </summary>
    Friend WithEvents pbproduktbild As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A single ToolTip component serves any number of controls: each control's text is set through
    ''' SetToolTip on this one instance.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The recipient VAT group uses underscored names for its Label and CheckBox, while its
    ''' numempfaengervat fields follow the lowercase x, y and groesse pattern.
    ''' </summary>
    Friend WithEvents Label_empfaenger_vat As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Empfaenger_VAT As System.Windows.Forms.CheckBox
    Friend WithEvents numempfaengervatgroesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents numempfaengervaty As System.Windows.Forms.NumericUpDown
    Friend WithEvents numempfaengervatx As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' These data fields are Public, so other objects holding a reference to this form can read or
    ''' replace them. Whatever is stored is shared by every method of this form instance.
    ''' </summary>
    Public parameters As System.Data.Common.DbParameter
    ''' <summary>
    ''' A DbCommand needs its Connection set, and that connection open, before ExecuteReader or
    ''' ExecuteNonQuery can run.
    ''' </summary>
    Public cmd As System.Data.Common.DbCommand
    ''' <summary>
    ''' By their suffixes, reader, cmd and con form one set, and reader2, cmd2 and con2 another.
    ''' This allows two independent connection, command and reader chains.
    ''' </summary>
    Public reader As System.Data.Common.DbDataReader
    ''' <summary>
    ''' Both strings start as Nothing. VB's &amp; operator treats Nothing as an empty string, so a
    ''' path built before they are assigned silently drops that segment instead of failing.
    ''' </summary>
    Public sAppPath As String
    Public dbfile As String
    Public con As System.Data.Common.DbConnection
    ''' <summary>
    ''' A DbDataAdapter's Fill runs its SelectCommand. Fill opens a closed connection itself and
    ''' closes it afterwards, but leaves an already open connection open.
    ''' </summary>
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter

    ''' <summary>
    ''' The unsuffixed select command and adapter pair is declared after the "2" pair and before the
    ''' "3" pair. The numbering does not follow declaration order.
    ''' </summary>
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    ''' <summary>
    ''' con2 is a second DbConnection, separate from con, so cmd2 and reader2 can work without
    ''' disturbing a reader still open on con.
    ''' </summary>
    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand

End Class
