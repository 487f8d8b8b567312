' Stand-in for System.Windows.Forms.Calendar (Calendar day/hour view with items, MonthView date picker) as uckalender uses it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.Calendar
    Public Enum TimeScales
        Minutes5 = 5
        Minutes6 = 6
        Minutes10 = 10
        Minutes15 = 15
        ThirtyMinutes = 30
        SixtyMinutes = 60
    End Enum

    Public Enum CalendarItemImageAlign
        North = 0
        South = 1
        East = 2
        West = 3
    End Enum

    Public Class CalendarHighlightRange
        Public Property DayOfWeek As DayOfWeek
        Public Property StartTime As TimeSpan
        Public Property EndTime As TimeSpan
    End Class

    Public Class CalendarItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As CalendarItem
        Public Sub New(item As CalendarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class CalendarItemCancelEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Item As CalendarItem
        Public Sub New(item As CalendarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class CalendarItem
        Public ReadOnly Property Calendar As Calendar
        Public Property StartDate As Date
        Public Property EndDate As Date
        Public Property Subject As String = ""
        Public Property BackColor As Color = Color.FromArgb(&HFFC4DEFF)
        Public Property Pattern As HatchStyle
        Public Property PatternColor As Color = Color.Empty
        Public Property Image As Image
        Public Property ImageAlign As CalendarItemImageAlign = CalendarItemImageAlign.East
        Friend Property Selected As Boolean

        Public Sub New(calendar As Calendar)
            Me.Calendar = calendar
        End Sub
        Friend Sub New(calendar As Calendar, startDate As Date, endDate As Date, text As String)
            Me.Calendar = calendar
            Me.StartDate = startDate
            Me.EndDate = endDate
            Subject = text
        End Sub
    End Class

    Public Class CalendarItemCollection
        Inherits Collection(Of CalendarItem)
        Private ReadOnly _cal As Calendar
        Friend Sub New(cal As Calendar)
            _cal = cal
        End Sub
        Public Sub AddRange(items As IEnumerable(Of CalendarItem))
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As CalendarItem)
            MyBase.InsertItem(index, item)
            _cal.Invalidate()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _cal.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _cal.Invalidate()
        End Sub
    End Class

    Public Class Calendar
        Inherits Control

        Public Event ItemCreating As EventHandler(Of CalendarItemCancelEventArgs)
        Public Event ItemCreated As EventHandler(Of CalendarItemCancelEventArgs)
        Public Event ItemTextEdited As EventHandler(Of CalendarItemCancelEventArgs)
        Public Event ItemDatesChanged As EventHandler(Of CalendarItemEventArgs)
        Public Event ItemDeleted As EventHandler(Of CalendarItemEventArgs)
        Public Event ItemDoubleClick As EventHandler(Of CalendarItemEventArgs)
        Public Event ItemMouseHover As EventHandler(Of CalendarItemEventArgs)
        Public Event ItemSelected As EventHandler(Of CalendarItemEventArgs)

        Public ReadOnly Property Items As CalendarItemCollection
        Public Property HighlightRanges As CalendarHighlightRange() = {}
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public Property MaximumFullDays As Integer = 21
        Public Property MaximumViewDays As Integer = 35
        Private _skala As TimeScales = TimeScales.ThirtyMinutes
        Private _versatz As Integer
        Private _start As Date = Date.Today, _ende As Date = Date.Today.AddDays(7).AddSeconds(-1)
        Private _standardStart As TimeSpan
        Private ReadOnly _leiste As New VScrollBar With {.Dock = DockStyle.Right}
        Private Const LinksW As Integer = 50
        ' time selection (slots counted from ViewStart), item drag and in-place editing state
        Private _selA As Integer = -1, _selB As Integer = -1, _waehlt As Boolean
        Private _zug As CalendarItem, _zugArt As Integer, _zugPunkt As Date, _zugStart As Date, _zugEnde As Date, _geaendert As Boolean
        Private _schwebt As CalendarItem
        Private _editor As TextBox, _editItem As CalendarItem, _editNeu As Boolean

        Public Sub New()
            Items = New CalendarItemCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.White
            Controls.Add(_leiste)
            AddHandler _leiste.Scroll, Sub(s, e) TimeUnitsOffset = -_leiste.Value
        End Sub

        Public Property TimeScale As TimeScales
            Get
                Return _skala
            End Get
            Set(value As TimeScales)
                _skala = If(CInt(value) <= 0, TimeScales.ThirtyMinutes, value)
                TimeUnitsOffset = _versatz
            End Set
        End Property

        Public Property TimeUnitsOffset As Integer
            Get
                Return _versatz
            End Get
            Set(value As Integer)
                _versatz = Math.Min(0, Math.Max(value, -Math.Max(0, SlotsProTag() - SichtbareZeilen())))
                _leiste.Maximum = SlotsProTag() - 1
                _leiste.LargeChange = Math.Max(1, SichtbareZeilen())
                _leiste.Value = Math.Min(-_versatz, _leiste.Maximum)
                Invalidate()
            End Set
        End Property

        Public Property DefaultStartTime As TimeSpan
            Get
                Return _standardStart
            End Get
            Set(value As TimeSpan)
                _standardStart = value
                TimeUnitsOffset = -CInt(value.TotalMinutes \ _skala)
            End Set
        End Property

        Public ReadOnly Property ViewStart As Date
            Get
                Return _start
            End Get
        End Property
        Public ReadOnly Property ViewEnd As Date
            Get
                Return _ende
            End Get
        End Property

        Public Sub SetViewRange(dateStart As Date, dateEnd As Date)
            If dateEnd < dateStart Then Dim t = dateStart : dateStart = dateEnd : dateEnd = t
            If (dateEnd.Date - dateStart.Date).Days + 1 > MaximumViewDays Then Throw New ArgumentException("Die Ansicht ist auf " & MaximumViewDays & " Tage begrenzt.")
            _start = dateStart.Date
            _ende = dateEnd.Date.AddDays(1).AddSeconds(-1)
            _selA = -1
            Invalidate()
        End Sub

        Public ReadOnly Property SelectedItems As List(Of CalendarItem)
            Get
                Return Items.Where(Function(i) i.Selected).ToList()
            End Get
        End Property

        Public Overloads Sub Invalidate(item As CalendarItem)
            Invalidate()
        End Sub

        ' ---------- geometry ----------
        Private Function SlotsProTag() As Integer
            Return 1440 \ CInt(_skala)
        End Function
        Private Function KopfH() As Integer
            Return Font.Height + 8
        End Function
        Private Function ZeilenH() As Integer
            Return Math.Max(Font.Height + 3, 14)
        End Function
        Private Function SichtbareZeilen() As Integer
            Return Math.Max(0, (Height - KopfH()) \ ZeilenH())
        End Function
        Private Function Tage() As Integer
            Return Math.Max(1, (_ende.Date - _start.Date).Days + 1)
        End Function
        Private Function SpaltenB() As Single
            Return Math.Max(1.0F, CSng(Width - LinksW - _leiste.Width) / Tage())
        End Function
        Private Function ZeitY(t As Date, tag As Date) As Single
            Return KopfH() + CSng(((t - tag).TotalMinutes / _skala + _versatz) * ZeilenH())
        End Function

        ' slot index counted from ViewStart at a point (day * slots + slot), -1 outside the grid
        Private Function SlotAn(p As Drawing.Point) As Integer
            If p.X < LinksW OrElse p.Y < KopfH() Then Return -1
            Dim tag = Math.Min(Tage() - 1, CInt(Math.Floor((p.X - LinksW) / SpaltenB())))
            Dim s = Math.Min(SlotsProTag() - 1, Math.Max(0, (p.Y - KopfH()) \ ZeilenH() - _versatz))
            Return tag * SlotsProTag() + s
        End Function
        Private Function SlotZeit(slot As Integer) As Date
            Return _start.AddMinutes(CDbl(slot) * _skala)
        End Function

        Private Function Anordnung() As List(Of KeyValuePair(Of CalendarItem, RectangleF))
            Dim liste As New List(Of KeyValuePair(Of CalendarItem, RectangleF))
            Dim b = SpaltenB()
            For d = 0 To Tage() - 1
                Dim tag = _start.AddDays(d), morgen = tag.AddDays(1)
                Dim heute = Items.Where(Function(i) i.StartDate < morgen AndAlso i.EndDate > tag OrElse (i.StartDate = i.EndDate AndAlso i.StartDate >= tag AndAlso i.StartDate < morgen)).OrderBy(Function(i) i.StartDate).ThenByDescending(Function(i) i.EndDate).ToList()
                Dim spaltenEnde As New List(Of Date), spalte As New Dictionary(Of CalendarItem, Integer)
                For Each i In heute
                    Dim k = spaltenEnde.FindIndex(Function(e) e <= i.StartDate)
                    If k < 0 Then spaltenEnde.Add(i.EndDate) : k = spaltenEnde.Count - 1 Else spaltenEnde(k) = i.EndDate
                    spalte(i) = k
                Next
                Dim n = Math.Max(1, spaltenEnde.Count)
                For Each i In heute
                    Dim a = If(i.StartDate < tag, tag, i.StartDate), z = If(i.EndDate > morgen, morgen, i.EndDate)
                    Dim y1 = ZeitY(a, tag), y2 = Math.Max(ZeitY(z, tag), y1 + ZeilenH())
                    liste.Add(New KeyValuePair(Of CalendarItem, RectangleF)(i, New RectangleF(LinksW + d * b + 2 + spalte(i) * (b - 8) / n, y1, (b - 8) / n, y2 - y1)))
                Next
            Next
            Return liste
        End Function

        Public Function ItemAt(p As Drawing.Point) As CalendarItem
            Dim treffer = Anordnung().LastOrDefault(Function(kv) kv.Value.Contains(p) AndAlso p.Y >= KopfH())
            Return treffer.Key
        End Function

        ' ---------- painting ----------
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, kh = KopfH(), zh = ZeilenH(), b = SpaltenB(), n = SlotsProTag()
            g.Clear(BackColor)
            Dim frei = Color.FromArgb(232, 238, 247), linie As New Pen(Color.FromArgb(210, 218, 230)), halb As New Pen(Color.FromArgb(232, 236, 242))
            For d = 0 To Tage() - 1
                Dim tag = _start.AddDays(d), x = LinksW + d * b
                For r = 0 To SichtbareZeilen()
                    Dim s = r - _versatz
                    If s >= n Then Exit For
                    Dim zeit = TimeSpan.FromMinutes(s * CInt(_skala)), y = kh + r * zh
                    Dim hell = HighlightRanges IsNot Nothing AndAlso HighlightRanges.Any(Function(h) h IsNot Nothing AndAlso h.DayOfWeek = tag.DayOfWeek AndAlso zeit >= h.StartTime AndAlso zeit < h.EndTime)
                    If Not hell Then Using br As New SolidBrush(frei) : g.FillRectangle(br, x, y, b, zh) : End Using
                    Dim sl = d * n + s
                    If _selA >= 0 AndAlso sl >= Math.Min(_selA, _selB) AndAlso sl <= Math.Max(_selA, _selB) Then
                        Using br As New SolidBrush(Color.FromArgb(120, SystemColors.Highlight)) : g.FillRectangle(br, x, y, b, zh) : End Using
                    End If
                    g.DrawLine(If((s + 1) * CInt(_skala) Mod 60 = 0, linie, halb), x, y + zh, x + b, y + zh)
                Next
                g.DrawLine(Pens.LightSteelBlue, x, 0, x, Height)
            Next
            ' items
            g.SetClip(New Rectangle(LinksW, kh, Width - LinksW, Height - kh))
            For Each kv In Anordnung()
                ItemZeichnen(g, kv.Key, kv.Value)
            Next
            g.ResetClip()
            ' day headers and time ruler
            g.FillRectangle(SystemBrushes.Control, 0, 0, Width, kh)
            Using fett As New Font(Font, FontStyle.Bold)
                For d = 0 To Tage() - 1
                    Dim tag = _start.AddDays(d), r As New RectangleF(LinksW + d * b, 0, b, kh)
                    Dim txt = If(b > 140, tag.ToString("dddd dd.MM."), If(b > 60, tag.ToString("ddd dd.MM."), tag.ToString("dd")))
                    If tag = Date.Today Then g.FillRectangle(Brushes.LightGoldenrodYellow, r)
                    g.DrawRectangle(Pens.LightSteelBlue, r.X, r.Y, r.Width, r.Height)
                    TextRenderer.DrawText(g, txt, If(tag = Date.Today, fett, Font), Rectangle.Round(r), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Next
                g.FillRectangle(SystemBrushes.Control, 0, kh, LinksW, Height - kh)
                For r = 0 To SichtbareZeilen()
                    Dim s = r - _versatz
                    If s >= n Then Exit For
                    Dim min = s * CInt(_skala), y = kh + r * zh
                    If min Mod 60 = 0 Then
                        TextRenderer.DrawText(g, (min \ 60).ToString("00") & ":00", fett, New Drawing.Point(4, y + 1), ForeColor)
                        g.DrawLine(SystemPens.ControlDark, 0, y, LinksW, y)
                    ElseIf CInt(_skala) >= 10 OrElse min Mod 15 = 0 Then
                        TextRenderer.DrawText(g, ":" & (min Mod 60).ToString("00"), Font, New Drawing.Point(24, y + 1), SystemColors.GrayText)
                    End If
                Next
            End Using
            linie.Dispose() : halb.Dispose()
        End Sub

        Private Sub ItemZeichnen(g As Graphics, i As CalendarItem, r As RectangleF)
            Using br As New SolidBrush(If(i.BackColor.A = 0, Color.FromArgb(&HFFC4DEFF), i.BackColor))
                g.FillRectangle(br, r)
            End Using
            If i.PatternColor <> Color.Empty AndAlso i.PatternColor.A > 0 Then
                Using hb As New HatchBrush(i.Pattern, i.PatternColor, Color.Transparent)
                    g.FillRectangle(hb, r)
                End Using
            End If
            Dim text = r
            If i.Image IsNot Nothing Then
                Dim k = Math.Max(1.0F, Math.Min(32.0F, Math.Min(r.Width / 2, r.Height - 4)))
                Dim w = k * i.Image.Width / Math.Max(i.Image.Height, i.Image.Width), h = k * i.Image.Height / Math.Max(i.Image.Height, i.Image.Width)
                Dim bild As RectangleF
                Select Case i.ImageAlign
                    Case CalendarItemImageAlign.North : bild = New RectangleF(r.X + (r.Width - w) / 2, r.Y + 2, w, h) : text = RectangleF.FromLTRB(r.Left, bild.Bottom, r.Right, r.Bottom)
                    Case CalendarItemImageAlign.South : bild = New RectangleF(r.X + (r.Width - w) / 2, r.Bottom - h - 2, w, h) : text = RectangleF.FromLTRB(r.Left, r.Top, r.Right, bild.Top)
                    Case CalendarItemImageAlign.West : bild = New RectangleF(r.X + 2, r.Y + 2, w, h) : text = RectangleF.FromLTRB(bild.Right, r.Top, r.Right, r.Bottom)
                    Case Else : bild = New RectangleF(r.Right - w - 2, r.Y + 2, w, h) : text = RectangleF.FromLTRB(r.Left, r.Top, bild.Left, r.Bottom)
                End Select
                g.DrawImage(i.Image, bild)
            End If
            Using p As New Pen(If(i.Selected, Color.Black, ControlPaint.Dark(If(i.BackColor.A = 0, Color.LightSteelBlue, i.BackColor))), If(i.Selected, 2, 1))
                g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
            End Using
            Dim txt = i.StartDate.ToString("HH:mm") & " " & i.Subject
            TextRenderer.DrawText(g, txt, Font, Rectangle.Round(RectangleF.Inflate(text, -2, -1)), Color.Black, TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
        End Sub

        ' ---------- mouse and keyboard ----------
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            EditBeenden(True)
            Dim kv = Anordnung().LastOrDefault(Function(x) x.Value.Contains(e.Location) AndAlso e.Y >= KopfH())
            Dim i = kv.Key
            If i IsNot Nothing Then
                _selA = -1
                If ModifierKeys = Keys.Control Then
                    i.Selected = Not i.Selected
                ElseIf Not i.Selected Then
                    For Each x In Items : x.Selected = False : Next
                    i.Selected = True
                End If
                Invalidate()
                If i.Selected Then RaiseEvent ItemSelected(Me, New CalendarItemEventArgs(i))
                If e.Button = MouseButtons.Left AndAlso Items.Contains(i) Then
                    _zug = i : _zugStart = i.StartDate : _zugEnde = i.EndDate : _geaendert = False
                    _zugPunkt = SlotZeit(SlotAn(e.Location))
                    _zugArt = If(e.Y < kv.Value.Top + 5 AndAlso i.StartDate >= _start.AddDays(Math.Floor((e.X - LinksW) / SpaltenB())), 1, If(e.Y > kv.Value.Bottom - 5, 2, 0))
                End If
            Else
                For Each x In Items : x.Selected = False : Next
                Dim s = SlotAn(e.Location)
                If e.Button = MouseButtons.Left OrElse s < Math.Min(_selA, _selB) OrElse s > Math.Max(_selA, _selB) Then
                    _selA = s : _selB = s : _waehlt = s >= 0 AndAlso e.Button = MouseButtons.Left
                End If
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _zug IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                Dim s = SlotAn(New Drawing.Point(Math.Max(e.X, LinksW), Math.Max(e.Y, KopfH())))
                Dim t = SlotZeit(s), schritt = TimeSpan.FromMinutes(_skala)
                Select Case _zugArt
                    Case 0 : _zug.StartDate = _zugStart + (t - _zugPunkt) : _zug.EndDate = _zugEnde + (t - _zugPunkt)
                    Case 1 : _zug.StartDate = If(t < _zugEnde - schritt, t, _zugEnde - schritt)
                    Case 2 : _zug.EndDate = If(t + schritt > _zugStart + schritt, t + schritt, _zugStart + schritt)
                End Select
                _geaendert = _zug.StartDate <> _zugStart OrElse _zug.EndDate <> _zugEnde
                Invalidate()
            ElseIf _waehlt AndAlso e.Button = MouseButtons.Left Then
                Dim s = SlotAn(New Drawing.Point(Math.Max(e.X, LinksW), Math.Max(e.Y, KopfH())))
                If s >= 0 AndAlso s <> _selB Then _selB = s : Invalidate()
            ElseIf e.Button = MouseButtons.None Then
                Dim kv = Anordnung().LastOrDefault(Function(x) x.Value.Contains(e.Location) AndAlso e.Y >= KopfH())
                Cursor = If(kv.Key IsNot Nothing AndAlso (e.Y < kv.Value.Top + 5 OrElse e.Y > kv.Value.Bottom - 5), Cursors.SizeNS, Cursors.Default)
                If kv.Key IsNot _schwebt Then
                    _schwebt = kv.Key
                    If _schwebt IsNot Nothing Then RaiseEvent ItemMouseHover(Me, New CalendarItemEventArgs(_schwebt))
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim i = _zug
            _zug = Nothing : _waehlt = False
            If i IsNot Nothing AndAlso _geaendert Then
                _geaendert = False
                RaiseEvent ItemDatesChanged(Me, New CalendarItemEventArgs(i))
            End If
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim i = ItemAt(e.Location)
            If i IsNot Nothing Then
                RaiseEvent ItemDoubleClick(Me, New CalendarItemEventArgs(i))
                If Items.Contains(i) Then EditStarten(i, False, i.Subject)
            ElseIf _selA >= 0 Then
                Anlegen("")
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            TimeUnitsOffset += If(e.Delta > 0, 3, -3)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            TimeUnitsOffset = _versatz
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            TimeUnitsOffset = _versatz
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Delete
                    For Each i In SelectedItems
                        Items.Remove(i)
                        RaiseEvent ItemDeleted(Me, New CalendarItemEventArgs(i))
                    Next
                Case Keys.F2
                    ActivateEditMode()
                Case Keys.Enter
                    If _selA >= 0 Then Anlegen("")
            End Select
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If _editor Is Nothing AndAlso _selA >= 0 AndAlso Not Char.IsControl(e.KeyChar) Then
                Anlegen(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

        Private Sub Anlegen(text As String)
            Dim i As New CalendarItem(Me, SlotZeit(Math.Min(_selA, _selB)), SlotZeit(Math.Max(_selA, _selB) + 1), "")
            Dim a As New CalendarItemCancelEventArgs(i)
            RaiseEvent ItemCreating(Me, a)
            If a.Cancel Then Return
            _selA = -1
            Items.Add(i)
            EditStarten(i, True, text)
        End Sub

        Public Sub ActivateEditMode()
            Dim i = SelectedItems.FirstOrDefault()
            If i IsNot Nothing Then EditStarten(i, False, i.Subject)
        End Sub

        Private Sub EditStarten(i As CalendarItem, neu As Boolean, text As String)
            EditBeenden(True)
            Dim kv = Anordnung().FirstOrDefault(Function(x) x.Key Is i)
            If kv.Key Is Nothing Then Return
            _editItem = i : _editNeu = neu
            Dim r = Rectangle.Round(kv.Value)
            _editor = New TextBox With {.Multiline = True, .Text = text, .BorderStyle = BorderStyle.FixedSingle, .Font = Font, .Bounds = New Rectangle(r.X, Math.Max(KopfH(), r.Y), Math.Max(r.Width, 60), Math.Max(r.Height, ZeilenH() * 2))}
            AddHandler _editor.KeyDown, Sub(s, e)
                                            If e.KeyCode = Keys.Enter AndAlso Not e.Shift Then e.SuppressKeyPress = True : EditBeenden(True)
                                            If e.KeyCode = Keys.Escape Then e.SuppressKeyPress = True : EditBeenden(False)
                                        End Sub
            AddHandler _editor.LostFocus, Sub() EditBeenden(True)
            Controls.Add(_editor)
            _editor.Focus()
            _editor.SelectionStart = _editor.TextLength
        End Sub

        Private Sub EditBeenden(uebernehmen As Boolean)
            If _editor Is Nothing Then Return
            Dim tb = _editor, i = _editItem, neu = _editNeu
            _editor = Nothing : _editItem = Nothing
            Focus()
            tb.Visible = False
            BeginInvoke(New MethodInvoker(Sub()
                                              Controls.Remove(tb)
                                              tb.Dispose()
                                          End Sub))
            If Not uebernehmen Then
                If neu Then Items.Remove(i)
                Return
            End If
            Dim alt = i.Subject
            i.Subject = tb.Text
            Dim a As New CalendarItemCancelEventArgs(i)
            If neu Then
                RaiseEvent ItemCreated(Me, a)
                If a.Cancel Then Items.Remove(i)
            Else
                RaiseEvent ItemTextEdited(Me, a)
                If a.Cancel Then i.Subject = alt
            End If
            Invalidate()
        End Sub
    End Class

    Public Class MonthView
        Inherits Control

        Public Enum MonthViewSelection
            Manual
            Day
            WorkWeek
            Week
            Month
        End Enum

        Public Event SelectionChanged As EventHandler
        Public Property ItemPadding As New Padding(2)
        Public Property MaxSelectionCount As Integer = 42
        Public Property SelectionMode As MonthViewSelection = MonthViewSelection.Manual
        Private ReadOnly FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Private _selStart As Date = Date.Today, _selEnde As Date = Date.Today, _ansicht As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private _anker As Date, _zieht As Boolean

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property SelectionStart As Date
            Get
                Return _selStart
            End Get
        End Property
        Public ReadOnly Property SelectionEnd As Date
            Get
                Return _selEnde
            End Get
        End Property

        Public Property ViewStart As Date
            Get
                Return _ansicht
            End Get
            Set(value As Date)
                _ansicht = New Date(value.Year, value.Month, 1)
                Invalidate()
            End Set
        End Property

        Public Sub SetSelectionRange(selectionStart As Date, selectionEnd As Date)
            If selectionEnd < selectionStart Then Dim t = selectionStart : selectionStart = selectionEnd : selectionEnd = t
            _selStart = selectionStart.Date : _selEnde = selectionEnd.Date
            If _selStart < _ansicht OrElse _selStart >= _ansicht.AddMonths(Monate()) Then ViewStart = _selStart
            Invalidate()
        End Sub

        Private Function ZelleH() As Integer
            Return Font.Height + ItemPadding.Vertical
        End Function
        Private Function BlockH() As Integer
            Return ZelleH() * 8 + 6
        End Function
        Private Function Monate() As Integer
            Return Math.Max(1, Height \ BlockH())
        End Function
        Private Function Wochentag(d As Date) As Integer
            Return (CInt(d.DayOfWeek) - CInt(FirstDayOfWeek) + 7) Mod 7
        End Function

        Private Function TagAn(p As Drawing.Point) As Date?
            Dim m = p.Y \ BlockH(), y = p.Y Mod BlockH() - ZelleH() * 2
            If m >= Monate() OrElse y < 0 OrElse p.X < 0 Then Return Nothing
            Dim monat = _ansicht.AddMonths(m), zeile = y \ ZelleH(), spalte = Math.Min(6, p.X * 7 \ Math.Max(1, Width))
            Dim d = monat.AddDays(zeile * 7 + spalte - Wochentag(monat))
            If d.Month <> monat.Month Then Return Nothing
            Return d
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, zh = ZelleH(), zb = Width / 7.0F
            g.Clear(BackColor)
            Using fett As New Font(Font, FontStyle.Bold)
                For m = 0 To Monate() - 1
                    Dim monat = _ansicht.AddMonths(m), y0 = m * BlockH()
                    Dim kopf As New Rectangle(0, y0, Width, zh)
                    g.FillRectangle(SystemBrushes.GradientInactiveCaption, kopf)
                    TextRenderer.DrawText(g, monat.ToString("MMMM yyyy"), fett, kopf, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                    If m = 0 Then
                        TextRenderer.DrawText(g, "◄", Font, New Rectangle(0, y0, 20, zh), ForeColor, TextFormatFlags.VerticalCenter)
                        TextRenderer.DrawText(g, "►", Font, New Rectangle(Width - 20, y0, 20, zh), ForeColor, TextFormatFlags.VerticalCenter)
                    End If
                    For s = 0 To 6
                        Dim wt = CType((CInt(FirstDayOfWeek) + s) Mod 7, DayOfWeek)
                        TextRenderer.DrawText(g, Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetShortestDayName(wt), Font, Rectangle.Round(New RectangleF(s * zb, y0 + zh, zb, zh)), SystemColors.GrayText, TextFormatFlags.HorizontalCenter)
                    Next
                    Dim d = monat
                    While d.Month = monat.Month
                        Dim zeile = (Wochentag(monat) + d.Day - 1) \ 7
                        Dim r = Rectangle.Round(New RectangleF(Wochentag(d) * zb, y0 + zh * (2 + zeile), zb, zh))
                        If d >= _selStart AndAlso d <= _selEnde Then g.FillRectangle(SystemBrushes.Highlight, r)
                        If d = Date.Today Then g.DrawRectangle(Pens.OrangeRed, r.X, r.Y, r.Width - 1, r.Height - 1)
                        TextRenderer.DrawText(g, d.Day.ToString(), If(d = Date.Today, fett, Font), r, If(d >= _selStart AndAlso d <= _selEnde, SystemColors.HighlightText, ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                        d = d.AddDays(1)
                    End While
                Next
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Y < ZelleH() AndAlso e.X < 20 Then ViewStart = _ansicht.AddMonths(-1)
            If e.Y < ZelleH() AndAlso e.X > Width - 20 Then ViewStart = _ansicht.AddMonths(1)
            Dim t = TagAn(e.Location)
            If t.HasValue AndAlso e.Button = MouseButtons.Left Then
                Dim d = t.Value, wochenbeginn = d.AddDays(-Wochentag(d))
                Select Case SelectionMode
                    Case MonthViewSelection.Day : Waehlen(d, d)
                    Case MonthViewSelection.Week : Waehlen(wochenbeginn, wochenbeginn.AddDays(6))
                    Case MonthViewSelection.WorkWeek : Waehlen(wochenbeginn, wochenbeginn.AddDays(4))
                    Case MonthViewSelection.Month : Waehlen(New Date(d.Year, d.Month, 1), New Date(d.Year, d.Month, 1).AddMonths(1).AddDays(-1))
                    Case Else : _anker = d : _zieht = True : Waehlen(d, d)
                End Select
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim t = TagAn(e.Location)
            If _zieht AndAlso t.HasValue Then
                Dim a = If(t.Value < _anker, t.Value, _anker), z = If(t.Value < _anker, _anker, t.Value)
                If (z - a).Days + 1 > MaxSelectionCount Then Return
                If a <> _selStart OrElse z <> _selEnde Then Waehlen(a, z)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _zieht = False
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            ViewStart = _ansicht.AddMonths(If(e.Delta > 0, -1, 1))
        End Sub

        Private Sub Waehlen(a As Date, z As Date)
            _selStart = a : _selEnde = z
            Invalidate()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
