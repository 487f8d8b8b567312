''' <summary>
''' Builds sales statistics from the statistik table for the range set in the two DateTimePickers.
''' summen groups rows by the chosen columns and totals net, gross, purchase price, discount and
''' quantity. zeigen writes those totals, sorted by quantity, into a target form's DataGridView1 and
''' shows it. Each button picks a target form, a title and the grouping columns. Three buttons also
''' filter by a combo box that VisibleChanged fills with the distinct values in statistik.
''' </summary>
Public Class ucartikelstatistik

    Private Sub ucartikelstatistik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range defaults to the first of the current month through now.
        DateTimePicker1.Value = New Date(Now.Year, Now.Month, 1)
        DateTimePicker2.Value = Now
    End Sub

    Private Sub ucartikelstatistik_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The lists are refilled every time the control is shown, so new values appear.
        ' Mid(cb.Name, 3) drops "cb": cbterminal reads terminal, cbverkaeufer reads verkaeufer,
        ' and cbart reads art.
        If Not Visible Then Exit Sub
        Try
            For Each cb As ComboBox In {cbterminal, cbverkaeufer, cbart}
                cb.Items.Clear()
                For Each r As DataRow In abfrage(verbindung(), "select distinct " & Mid(cb.Name, 3) & " from statistik").Rows
                    cb.Items.Add(feldwert(r(0)))
                Next
                If cb.Items.Count > 0 Then cb.SelectedIndex = 0
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' NULL or non-numeric cells count as 0, so a bad value adds nothing to a sum.
    ''' </summary>
    Private Function zahl(ByVal wert As Object) As Double
        Try
            Return CDbl(wert)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ' Summen je Schlüssel (Spalten von statistik) im gewählten Zeitraum: Netto, Brutto, EK, Rabatt, Anzahl.
    Public Function summen(ByVal spalten() As String, Optional ByVal filter As String = "", Optional ByVal wert As String = "", Optional ByVal nurRabatt As Boolean = False) As Dictionary(Of String, Double())
        Dim sql As String = "select * from statistik where datum >= @p0 and datum <= @p1"
        ' The end is the last second of DateTimePicker2's day: picking the 15th includes the 15th
        ' up to 23:59:59.
        Dim werte As New List(Of Object) From {DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1)}
        If filter <> "" Then
            ' Only the value is a parameter; the column name goes into the SQL text as passed by
            ' the buttons.
            sql &= " and " & filter & " = @p2"
            werte.Add(wert)
        End If
        Dim ergebnis As New Dictionary(Of String, Double())
        For Each r As DataRow In abfrage(verbindung(), sql, werte.ToArray()).Rows
            ' With nurRabatt, rows without a discount are skipped.
            If nurRabatt AndAlso zahl(r("rabattgeld")) = 0 Then Continue For
            ' The key joins the group values with tabs, for example "Brot" & vbTab & "17" for
            ' artikel and artikelnummer; zeigen splits it back into cells.
            Dim schluessel As String = String.Join(vbTab, spalten.Select(Function(sp) feldwert(r(sp))))
            ' Slots: 0 net, 1 gross, 2 purchase price, 3 discount, 4 quantity.
            If Not ergebnis.ContainsKey(schluessel) Then ergebnis(schluessel) = New Double(4) {}
            Dim s() As Double = ergebnis(schluessel)
            s(0) += zahl(r("nettogesamt"))
            s(1) += zahl(r("bruttogesamt"))
            s(2) += zahl(r("ekgesamt"))
            s(3) += zahl(r("rabattgeld"))
            s(4) += zahl(r("anzahl"))
        Next
        Return ergebnis
    End Function

    ' Füllt das Raster des Statistikfensters (Schlüssel, Netto, Brutto, EK, [Rabatt], Anzahl, Gewinn) und zeigt es.
    Public Sub zeigen(ByVal f As Form, ByVal titel As String, ByVal spalten() As String, Optional ByVal filter As String = "", Optional ByVal wert As String = "", Optional ByVal nurRabatt As Boolean = False)
        Dim dgv As DataGridView = CType(f.Controls("DataGridView1"), DataGridView)
        Try
            dgv.Rows.Clear()
            ' Groups are listed by quantity, highest first.
            For Each z In summen(spalten, filter, wert, nurRabatt).OrderByDescending(Function(x) x.Value(4))
                Dim s() As Double = z.Value
                Dim zeile As New List(Of Object)(z.Key.Split(vbTab))
                zeile.AddRange({Math.Round(s(0), 2), Math.Round(s(1), 2), Math.Round(s(2), 2)})
                ' Keys plus net, gross, purchase price, quantity and profit make spalten.Length +
                ' 5 columns. Only a grid with a further column gets the discount, for example one
                ' with 8 columns for 2 keys.
                If dgv.ColumnCount > spalten.Length + 5 Then zeile.Add(Math.Round(s(3), 2))
                ' Profit is net minus purchase price, rounded to 2 places; quantity is not
                ' rounded.
                zeile.AddRange({s(4), Math.Round(s(0) - s(2), 2)})
                dgv.Rows.Add(zeile.ToArray())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The title and the form are updated and shown even after a failed query.
        f.Text = titel & "  " & DateTimePicker1.Value.ToShortDateString() & " - " & DateTimePicker2.Value.ToShortDateString()
        f.Show()
        f.BringToFront()
    End Sub

    Private Sub btnrenner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrenner.Click
        zeigen(starenner, "Meistverkaufte Artikel", {"artikel", "artikelnummer"})
    End Sub

    Private Sub btnkunde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkunde.Click
        zeigen(stakunde, "Kundenstatistik", {"kunde"})
    End Sub

    Private Sub btnlieferant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlieferant.Click
        zeigen(stalieferant, "Lieferantenstatistik", {"lieferant"})
    End Sub

    Private Sub btnwarengruppe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwarengruppe.Click
        zeigen(stawarengruppe, "Warengruppenstatistik", {"kategorie"})
    End Sub

    Private Sub btnrabatt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrabatt.Click
        zeigen(starabatt, "Rabattstatistik", {"artikel", "artikelnummer"}, nurRabatt:=True)
    End Sub

    Private Sub btnterminal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnterminal.Click
        zeigen(staterminal, "Arbeitsplatzstatistik " & cbterminal.Text, {"artikel", "artikelnummer"}, "terminal", cbterminal.Text)
    End Sub

    Private Sub btnverkaeufer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnverkaeufer.Click
        zeigen(staverkaufer, "Verkäuferstatistik " & cbverkaeufer.Text, {"artikel", "artikelnummer"}, "verkaeufer", cbverkaeufer.Text)
    End Sub

    Private Sub btnart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnart.Click
        zeigen(staverkaufsart, "Verkaufsart " & cbart.Text, {"artikel", "artikelnummer"}, "art", cbart.Text)
    End Sub
End Class
