Imports System.IO
Imports System.Reflection
Imports RalteTor

' Auftragsübersicht (ucuebersicht) und Auswertung (Form7). Meldungen beantwortet ein Timer mit Ja/OK; Druck: Vorschaufenster der VPE.
<Collection("Datenbank")>
Public Class OverviewTests
    Implements IDisposable
    ''' <summary>
    ''' Invoice 7 has one item of 10 × 2 = 20 net plus 4 tax, 24 gross. Offer 3 has 50 net plus 9
    ''' tax. Both tables hold each document, and both are unpaid.
    ''' </summary>
    Private Const Belege As String =
        "INSERT INTO auftrag (rechnungsnummer, art, firma, nachname, artikel, npreis, anzahl, prosteuer, geldsteuer, geldrabatt, rechnungsdatum) VALUES " &
        "('7', 'Rechnung', 'Kunde GmbH', 'Muster', 'Beratung', '10', '2', '19', '4', '0', '2026-03-02 10:00:00'), ('3', 'Angebot', 'Anders AG', 'Berg', 'Schrank', '50', '1', '19', '9', '0', '2026-03-01 10:00:00');" &
        "INSERT INTO auftragzwei (rechnungsnummer, art, firma, nachname, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES " &
        "('7', 'Rechnung', 'Kunde GmbH', 'Muster', '20', '4', '2026-03-02 10:00:00', 0), ('3', 'Angebot', 'Anders AG', 'Berg', '50', '9', '2026-03-01 10:00:00', 0);"
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    ''' <summary>
    ''' Captured during field initialization, before the constructor switches to de-DE. Dispose
    ''' restores it.
    ''' </summary>
    Private ReadOnly kultur As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly haupt As Form, ue As ucuebersicht

    Public Sub New()
        NeueDb(Belege)
        ' The n2 and "20,00" expectations below rely on German number format.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' The answering timer is started here explicitly.
        wache.Start()
        haupt = CType(Teil(Forms, "Form1"), Form)
        haupt.Show()
        Application.DoEvents()
        ' The click on PictureBox9 shows the overview, which is then taken from the main form.
        Ereignis(Teil(haupt, "PictureBox9"), "OnClick")
        ue = Teil(haupt, "Ucuebersicht2")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes preview windows and Form7 before ending the program through its main form.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "VpeVorschau" OrElse TypeOf x Is Form7).ToList()
            f.Close()
        Next
        wache.Stop()
        Programmende(haupt)
        Threading.Thread.CurrentThread.CurrentCulture = kultur
    End Sub

    Private Shared Sub Ereignis(ByVal c As Object, ByVal methode As String, Optional ByVal e As EventArgs = Nothing)
        ' Looks the method up by name and by the runtime type of the event args, so overloads
        ' taking derived args types match. Nothing stands for EventArgs.Empty, and DoEvents lets
        ' the handlers run.
        c.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {If(e, EventArgs.Empty).GetType()}, Nothing).Invoke(c, {If(e, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Returns Object, so the tests use the control's members late-bound.
    ''' </summary>
    Private Function K(ByVal name As String) As Object
        Return Teil(ue, name)
    End Function

    Private Function Editor(ByVal name As String) As Object
        Return Teil(Teil(haupt, "Ucauftragzwei"), name)
    End Function

    Private Function Zeile(ByVal nr As String) As DataGridViewRow
        Dim g As DataGridView = K("auftragzweiDataGridView")
        ' Column 1 holds the document number. First throws if no row matches.
        Dim r = g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(1).Value) = nr)
        ' Setting CurrentCell makes this the row the context menu acts on.
        g.CurrentCell = r.Cells(1)
        Return r
    End Function

    Private Function Vorschau() As Boolean
        ' Polls up to 50 times with 50 ms pauses, about 2.5 seconds, for the preview window.
        For i = 1 To 50
            Application.DoEvents()
            If Application.OpenForms.Cast(Of Form)().Any(Function(x) x.GetType().Name = "VpeVorschau") Then Return True
            Threading.Thread.Sleep(50)
        Next
        Return False
    End Function

    <Fact>
    Public Sub ListeZeigtDieAngehaktenArtenUndMerktSieSich()
        Assert.Equal("2", CStr(K("lblanzahl").Text))
        K("cbangebot").Checked = False
        K("cbmahnung").Checked = False
        ' With offers and reminders unchecked, only invoice 7 remains.
        Assert.Equal("1", CStr(K("lblanzahl").Text))
        Assert.Equal("Rechnung", CStr(K("auftragzweiDataGridView").Rows(0).Cells(2).Value))
        ' The checkbox states are already saved to einstellungen.
        Assert.Equal("False|False|True", Sql("select uc9an, uc9ma, uc9li from einstellungen where ID = '4'"))
        K("globalekundensuche").Text = "Anders"
        ' The global customer search finds offer 3 by name although offers are unchecked.
        Assert.Equal("3", CStr(K("auftragzweiDataGridView").Rows(0).Cells(1).Value))
        ' A new overview instance must read back the saved checkbox states.
        Using neu As New ucuebersicht(), f As New Form()
            f.Controls.Add(neu)
            f.Show()
            Application.DoEvents()
            Assert.False(CBool(Teil(neu, "cbmahnung").Checked))
            Assert.True(CBool(Teil(neu, "cbrechnung").Checked))
        End Using
    End Sub

    <Fact>
    Public Sub BearbeitenOeffnetDenBelegImAuftragseditor()
        Zeile("7")
        K("ToolStripMenuItem1").PerformClick()
        Assert.True(CBool(Teil(haupt, "Ucauftragzwei").Visible))
        Assert.Equal("Kunde GmbH", CStr(Editor("FirmaTextBox").Text))
        Assert.Equal("Beratung", CStr(Editor("DataGridView2").Rows(0).Cells(2).Value))
    End Sub

    <Fact>
    Public Sub DruckenDrucktDenBelegUeberDenAuftragseditor()
        ' Marks the invoice paid first, so the check below shows printing neither duplicates it
        ' nor clears the flag.
        Sql("update auftragzwei set bezahlt = 1 where rechnungsnummer = '7'")
        Zeile("7")
        K("DruckenToolStripMenuItem").PerformClick()
        Assert.True(Vorschau())
        ' printed again, it stays the same paid document
        Assert.Equal("1|1", Sql("select count(*), max(bezahlt) from auftragzwei where art = 'Rechnung'"))
    End Sub

    <Fact>
    Public Sub LoeschenEntferntDenBelegNachDerFrage()
        Zeile("3")
        K("LöschenToolStripMenuItem").PerformClick()
        ' The deletion question was answered by the timer and recorded.
        Assert.Contains(meldungen, Function(m) m.Contains("wirklich gelöscht"))
        ' Both the item rows and the header row of offer 3 are removed, while invoice 7 stays.
        Assert.Equal("0|0", Sql("select (select count(*) from auftrag where art = 'Angebot'), (select count(*) from auftragzwei where art = 'Angebot')"))
        Assert.Equal("1", Sql("select count(*) from auftragzwei"))
    End Sub

    <Fact>
    Public Sub ZahlungMarkiertRechnungAlsBezahlt()
        Assert.Equal("1", CStr(K("lbloffenerechnung").Text))
        Dim r = Zeile("7")
        ' Clicking column 0 of the row opens the payment panel showing the gross amount 20 + 4 =
        ' 24.
        Ereignis(K("auftragzweiDataGridView"), "OnCellContentClick", New DataGridViewCellEventArgs(0, r.Index))
        Assert.True(CBool(K("Panel1").Visible))
        Assert.Equal((24).ToString("n2"), CStr(K("tbrgbetrag").Text))
        K("cbezahltper").Text = "Bar"
        K("Button3").PerformClick()
        ' Paying sets bezahlt and writes an auftragbezahlt record with method and number. It also
        ' lowers the open count to 0 and ticks column 0.
        Assert.Equal("1", Sql("select bezahlt from auftragzwei where rechnungsnummer = '7'"))
        Assert.Equal("1|Bar|7|Rechnung", Sql("select bezahlt, bezahltmit, rgnr, art from auftragbezahlt"))
        Assert.Equal("0", CStr(K("lbloffenerechnung").Text))
        Assert.True(CBool(Zeile("7").Cells(0).Value))
    End Sub

    <Fact>
    Public Sub AuswertungZeigtZeitraumUndVorschauDesBelegs()
        K("ComboBox1").Text = "Rechnung"
        ' March 2026 contains invoice 7 and offer 3, but only the invoice matches the chosen art.
        K("DateTimePicker10").Value = New Date(2026, 3, 1)
        K("DateTimePicker2").Value = New Date(2026, 3, 31)
        K("Button1").PerformClick()
        Dim f7 = CType(Teil(Forms, "Form7"), Form7)
        Assert.Equal(1, CInt(Teil(f7, "DGV").RowCount))
        Assert.Equal("offen", CStr(Teil(f7, "DGV").Rows(0).Cells(15).Value))
        ' Label7 shows the net sum 20 in German format.
        Assert.Equal("20,00", CStr(Teil(f7, "Label7").Text))
        ' The row is selected first so the print preview shows that document.
        Teil(f7, "DGV").CurrentCell = Teil(f7, "DGV").Rows(0).Cells(2)
        Teil(f7, "DruckenToolStripMenuItem1").PerformClick()
        Assert.True(Vorschau())
    End Sub
End Class
