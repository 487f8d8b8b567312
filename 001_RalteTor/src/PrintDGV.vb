Imports System.Drawing.Printing

' Druckt eine Tabelle (Überschrift aus pw.ueberschrift, Spaltenköpfe auf jeder Seite, Zeilen mit Seitenumbruch) auf dem Standarddrucker.
Public Module PrintDGV

    ''' <summary>
    ''' Module-level state shared by Print_DataGridView and the PrintPage handler while one print
    ''' job runs.
    ''' </summary>
    Private tabelle As DataGridView
    ''' <summary>
    ''' Index into the list of visible rows. It carries over from page to page so each page
    ''' continues where the last one stopped.
    ''' </summary>
    Private naechsteZeile As Integer

    ''' <summary>
    ''' Resets the row index, then Print raises PrintPage again and again until a page sets
    ''' HasMorePages to False. Print returns only after the last page.
    ''' </summary>
    Public Sub Print_DataGridView(ByVal dgv As DataGridView)
        tabelle = dgv
        naechsteZeile = 0
        Using dokument As New PrintDocument()
            dokument.DocumentName = pw.ueberschrift
            AddHandler dokument.PrintPage, AddressOf SeiteDrucken
            dokument.Print()
        End Using
    End Sub

    Private Sub SeiteDrucken(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' MarginBounds is in hundredths of an inch and the page now measures in points (1/72
        ' inch), hence 0.72. A 100 margin becomes 72 points.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim rand As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        ' Only visible columns, in the order shown on screen, not in collection order.
        Dim spalten = tabelle.Columns.Cast(Of DataGridViewColumn)().Where(Function(s) s.Visible).OrderBy(Function(s) s.DisplayIndex).ToList()
        ' At least 1, so the width shares cannot divide by zero when all columns are hidden.
        Dim gesamtbreite As Single = Math.Max(1, spalten.Sum(Function(s) s.Width))
        Dim y As Single = rand.Top
        Using schrift As New Font(tabelle.Font.FontFamily, 8), fett As New Font(tabelle.Font.FontFamily, 8, FontStyle.Bold), titel As New Font(tabelle.Font.FontFamily, 14, FontStyle.Bold)
            Dim zeilenhoehe As Single = schrift.GetHeight(e.Graphics) + 4
            ' The title appears only on the first page, where naechsteZeile is still 0.
            If naechsteZeile = 0 AndAlso pw.ueberschrift <> "" Then
                e.Graphics.DrawString(pw.ueberschrift.Trim(), titel, Brushes.Black, rand.Left, y)
                y += e.Graphics.MeasureString(pw.ueberschrift.Trim(), titel, rand.Width).Height + 8
            End If
            ' Rebuilt on every page, skipping hidden rows and the grid's empty new-row line.
            Dim zeilen = tabelle.Rows.Cast(Of DataGridViewRow)().Where(Function(z) z.Visible AndAlso Not z.IsNewRow).ToList()
            ' Bold headers at the top of every page, followed by a rule.
            ZeileDrucken(e.Graphics, spalten.Select(Function(s) s.HeaderText), spalten, gesamtbreite, rand, y, zeilenhoehe, fett)
            e.Graphics.DrawLine(Pens.Black, rand.Left, y, rand.Right, y)
            Dim ersteZeile As Integer = naechsteZeile
            Do While naechsteZeile < zeilen.Count
                Dim zeile = zeilen(naechsteZeile)
                Dim texte = spalten.Select(Function(s) CStr(zeile.Cells(s.Index).FormattedValue))
                ' Each page prints at least one row, so a row taller than the page cannot loop
                ' forever. Later rows stop the page when their wrapped height would pass the
                ' bottom margin.
                If naechsteZeile > ersteZeile AndAlso y + Umbruchhoehe(e.Graphics, texte, spalten, gesamtbreite, rand, zeilenhoehe, schrift) > rand.Bottom Then Exit Do
                ZeileDrucken(e.Graphics, texte, spalten, gesamtbreite, rand, y, zeilenhoehe, schrift)
                naechsteZeile += 1
            Loop
            ' More pages follow while rows remain. The next PrintPage call resumes at
            ' naechsteZeile.
            e.HasMorePages = naechsteZeile < zeilen.Count
        End Using
    End Sub

    ' Ein Text, der nicht in seine Spalte passt, wird in der Spalte umbrochen; die Zeile wächst mit ihm.
    Private Sub ZeileDrucken(ByVal g As Graphics, ByVal texte As IEnumerable(Of String), ByVal spalten As List(Of DataGridViewColumn), ByVal gesamtbreite As Single, ByVal rand As RectangleF, ByRef y As Single, ByVal hoehe As Single, ByVal schrift As Font)
        ' Each column gets a share of the printable width in proportion to its grid width. For
        ' example, 100 of 400 on a 500-point width gives 125 points.
        Dim x As Single = rand.Left
        Dim i As Integer = 0
        hoehe = Umbruchhoehe(g, texte, spalten, gesamtbreite, rand, hoehe, schrift)
        For Each inhalt In texte
            Dim breite As Single = rand.Width * spalten(i).Width / gesamtbreite
            g.DrawString(If(inhalt, ""), schrift, Brushes.Black, New RectangleF(x + 1, y + 2, breite - 2, hoehe))
            x += breite
            i += 1
        Next
        ' y is ByRef, so the caller's position moves down by the row's height.
        y += hoehe
    End Sub

    Private Function Umbruchhoehe(ByVal g As Graphics, ByVal texte As IEnumerable(Of String), ByVal spalten As List(Of DataGridViewColumn), ByVal gesamtbreite As Single, ByVal rand As RectangleF, ByVal hoehe As Single, ByVal schrift As Font) As Single
        ' Measures each text wrapped to its column width minus 2, adds 4 points and takes the
        ' largest value. Appending hoehe sets a minimum and keeps Max from failing on an empty
        ' row. The Select index pairs each text with its column.
        Return texte.Select(Function(t, i) g.MeasureString(If(t, ""), schrift, New SizeF(rand.Width * spalten(i).Width / gesamtbreite - 2, rand.Height)).Height + 4).Concat({hoehe}).Max()
    End Function

End Module
