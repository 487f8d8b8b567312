' Stand-in for IDEALSoftware.VpeStandard.VpeControl (print engine: lays out pages in cm, previews them in its own window, prints through PrintDocument).
Imports System.Drawing.Printing

Namespace IDEALSoftware.VpeStandard
    Public Enum GridMode
        InBackground = 0
        Print = 1
    End Enum
    Public Enum PageFormat
        A4 = 0
    End Enum
    Public Enum PageOrientation
        Portrait = 0
        Landscape = 1
    End Enum
    Public Enum PreviewCtrl
        Full = 0
        VpeView = 1
    End Enum
    Public Enum RulersMeasure
        Centimeter = 0
        Centimeters = 0
        Inch = 1
    End Enum
    Public Enum TextAlignment
        Left = 0
        Right = 1
        Center = 2
        Justified = 3
    End Enum

    Public Class VpeControl
        Inherits Control
        Public Const VFREE As Double = -1.0E+30

        Public Property DocFileReadOnly As Boolean
        Public Property EnableHelpRouting As Boolean
        Public Property EnablePrintSetupDialog As Boolean
        Public Property ExternalWindow As Boolean = True
        Public Property GridMode As GridMode
        Public Property GridVisible As Boolean
        Public Property PageFormat As PageFormat
        Public Property PageOrientation As PageOrientation
        Public Property PageScroller As Boolean
        Public Property PageScrollerTracking As Boolean
        Public Property PaperView As Boolean
        Public Property PreviewCtrl As PreviewCtrl
        Public Property Rulers As Boolean
        Public Property RulersMeasure As RulersMeasure
        Public Property StatusBar As Boolean
        Public Property StatusSegment As Boolean
        Public Property SwapFileName As String
        Public Property tbAbout As Boolean
        Public Property tbClose As Boolean
        Public Property tbGrid As Boolean
        Public Property tbHelp As Boolean
        Public Property tbMail As Boolean
        Public Property tbNavigate As Boolean
        Public Property tbOpen As Boolean
        Public Property tbPrint As Boolean = True
        Public Property tbSave As Boolean
        Public Property tbScale As Boolean
        Public Property ToolBar As Boolean

        Public Property PageWidth As Double = 21
        Public Property PageHeight As Double = 29.7
        Public Property nTopMargin As Double = 1
        Public Property nBottomMargin As Double = 28.7
        Public Property nRightMargin As Double = 20
        Public Property FontName As String = "Arial"
        Public Property FontSize As Single = 10
        Public Property TextBold As Boolean
        Public Property TextUnderline As Boolean
        Public Property PenSize As Double = 0.03
        Private TextItalic, TextStrikeOut As Boolean, TextAlignment As TextAlignment
        Private ReadOnly PenColor As Color = Color.Black, TextColor As Color = Color.Black

        Friend Seiten As New List(Of List(Of Action(Of Graphics, Single)))
        Private _vorschau As Form

        Public Sub New()
            Size = New Size(76, 20)
        End Sub

        Public Sub OpenDoc()
            Seiten = New List(Of List(Of Action(Of Graphics, Single))) From {New List(Of Action(Of Graphics, Single))}
        End Sub

        Public Sub CloseDoc()
            If _vorschau IsNot Nothing AndAlso Not _vorschau.IsDisposed Then _vorschau.Close()
            _vorschau = Nothing
            Seiten = New List(Of List(Of Action(Of Graphics, Single)))
        End Sub

        Public Sub PageBreak()
            Seiten.Add(New List(Of Action(Of Graphics, Single)))
        End Sub

        Private Sub Eintragen(a As Action(Of Graphics, Single))
            If Seiten.Count = 0 Then OpenDoc()
            Seiten(Seiten.Count - 1).Add(a)
        End Sub

        Private Function AktuelleSchrift() As Func(Of Single, Font)
            Dim st = FontStyle.Regular
            If TextBold Then st = st Or FontStyle.Bold
            If TextItalic Then st = st Or FontStyle.Italic
            If TextUnderline Then st = st Or FontStyle.Underline
            If TextStrikeOut Then st = st Or FontStyle.Strikeout
            Dim name = FontName, groesse = Math.Max(1.0F, FontSize)
            Return Function(m) New Font(name, groesse * 25.4F / 72 * m, st, GraphicsUnit.Pixel)
        End Function

        Private Function Format() As StringFormat
            Dim f As New StringFormat
            f.Alignment = If(TextAlignment = TextAlignment.Right, StringAlignment.Far, If(TextAlignment = TextAlignment.Center, StringAlignment.Center, StringAlignment.Near))
            Return f
        End Function

        Public Sub SetFontAttr(ausrichtung As TextAlignment, fett As Boolean, unterstrichen As Boolean, kursiv As Boolean, durchgestrichen As Boolean)
            TextAlignment = ausrichtung
            TextBold = fett
            TextUnderline = unterstrichen
            TextItalic = kursiv
            TextStrikeOut = durchgestrichen
        End Sub

        Public Function Write(x1 As Double, y1 As Double, x2 As Double, y2 As Double, text As String) As Double
            Dim schrift = AktuelleSchrift(), fmt = Format(), farbe = TextColor
            If x2 = VFREE Then x2 = nRightMargin
            If y2 = VFREE Then
                Using b As New Bitmap(1, 1), g = Graphics.FromImage(b), f = schrift(10)
                    y2 = y1 + (g.MeasureString(If(text, ""), f, CInt((x2 - x1) * 100), fmt).Height + f.Height / 4) / 100
                End Using
                fmt.FormatFlags = fmt.FormatFlags Or StringFormatFlags.NoClip
            End If
            Dim xa = x1, ya = y1, xb = x2, yb = y2
            Eintragen(Sub(g, m)
                          Using br As New SolidBrush(farbe), f = schrift(m)
                              g.DrawString(If(text, ""), f, br, New RectangleF(CSng(xa * 10 * m), CSng(ya * 10 * m), CSng((xb - xa) * 10 * m), CSng((yb - ya) * 10 * m)), fmt)
                          End Using
                      End Sub)
            Return y2
        End Function

        Public Sub Line(x1 As Double, y1 As Double, x2 As Double, y2 As Double)
            If PenSize <= 0 Then Return
            Dim dicke = CSng(PenSize * 10), farbe = PenColor
            Eintragen(Sub(g, m)
                          Using p As New Pen(farbe, dicke * m)
                              g.DrawLine(p, CSng(x1 * 10 * m), CSng(y1 * 10 * m), CSng(x2 * 10 * m), CSng(y2 * 10 * m))
                          End Using
                      End Sub)
        End Sub

        Public Function Picture(x1 As Double, y1 As Double, x2 As Double, y2 As Double, datei As String) As Double
            Dim bild As Image
            Try
                Using s = IO.File.OpenRead(datei)
                    bild = New Bitmap(Image.FromStream(s))
                End Using
            Catch ex As Exception
                Return y1
            End Try
            If x2 = VFREE AndAlso y2 = VFREE Then
                x2 = x1 + bild.Width / bild.HorizontalResolution * 2.54
                y2 = y1 + bild.Height / bild.VerticalResolution * 2.54
            ElseIf x2 = VFREE Then
                x2 = x1 + (y2 - y1) * bild.Width / bild.Height
            ElseIf y2 = VFREE Then
                y2 = y1 + (x2 - x1) * bild.Height / bild.Width
            End If
            Dim r As New RectangleF(CSng(x1 * 10), CSng(y1 * 10), CSng((x2 - x1) * 10), CSng((y2 - y1) * 10))
            Dim dicke = CSng(PenSize * 10), farbe = PenColor
            Eintragen(Sub(g, m)
                          Dim rm As New RectangleF(r.X * m, r.Y * m, r.Width * m, r.Height * m)
                          g.DrawImage(bild, rm)
                          If dicke > 0 Then
                              Using p As New Pen(farbe, dicke * m)
                                  g.DrawRectangle(p, rm.X, rm.Y, rm.Width, rm.Height)
                              End Using
                          End If
                      End Sub)
            Return y2
        End Function

        Friend ReadOnly Property PageCount As Integer
            Get
                Return Seiten.Count
            End Get
        End Property

        Friend Function SeiteAlsBild(nr As Integer, dpi As Single) As Bitmap
            Dim b As New Bitmap(CInt(PageWidth / 2.54 * dpi), CInt(PageHeight / 2.54 * dpi))
            b.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(b)
                g.Clear(Color.White)
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                For Each a In Seiten(nr)
                    a(g, dpi / 25.4F)
                Next
            End Using
            Return b
        End Function

        Public Sub Preview()
            If Seiten.Count = 0 Then OpenDoc()
            If _vorschau IsNot Nothing AndAlso Not _vorschau.IsDisposed Then _vorschau.Close()
            _vorschau = New VpeVorschau(Me)
            _vorschau.Show()
        End Sub

        Friend Function PrintDoc() As Boolean
            Dim nr = 0
            Using pd As New PrintDocument
                pd.DocumentName = Text
                pd.DefaultPageSettings.Landscape = PageOrientation = PageOrientation.Landscape
                AddHandler pd.PrintPage, Sub(s, e)
                                             Using b = SeiteAlsBild(nr, 300)
                                                 e.Graphics.PageUnit = GraphicsUnit.Display
                                                 e.Graphics.DrawImage(b, 0, 0, CSng(PageWidth / 2.54 * 100), CSng(PageHeight / 2.54 * 100))
                                             End Using
                                             nr += 1
                                             e.HasMorePages = nr < Seiten.Count
                                         End Sub
                Try
                    If EnablePrintSetupDialog Then
                        Using d As New PrintDialog With {.Document = pd, .UseEXDialog = True}
                            If d.ShowDialog() <> DialogResult.OK Then Return False
                        End Using
                    End If
                    If Seiten.Count > 0 Then pd.Print()
                    Return True
                Catch ex As InvalidPrinterException
                    MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End Try
            End Using
        End Function
    End Class

    Friend Class VpeVorschau
        Inherits Form
        Private ReadOnly _doc As VpeControl
        Private ReadOnly _flaeche As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DimGray}
        Private ReadOnly _status As New StatusStrip
        Private ReadOnly _seite As New ToolStripStatusLabel
        Private _dpi As Single = 72

        Public Sub New(doc As VpeControl)
            _doc = doc
            Text = doc.Text
            Size = New Size(900, Math.Min(1000, Screen.PrimaryScreen.WorkingArea.Height))
            StartPosition = FormStartPosition.CenterScreen
            Dim leiste As New ToolStrip
            If doc.tbPrint Then leiste.Items.Add("Drucken", Nothing, Sub() _doc.PrintDoc())
            leiste.Items.Add("Zoom +", Nothing, Sub() Zoom(1.25F))
            leiste.Items.Add("Zoom −", Nothing, Sub() Zoom(0.8F))
            If doc.tbNavigate Then
                leiste.Items.Add("<", Nothing, Sub() Blaettern(-1))
                leiste.Items.Add(">", Nothing, Sub() Blaettern(1))
            End If
            If doc.tbClose Then leiste.Items.Add("Schließen", Nothing, Sub() Close())
            _status.Items.Add(_seite)
            Controls.Add(_flaeche)
            ' The toolbar is added whatever ToolBar holds. In VPE, setting ToolBar to False hides
            ' the preview's toolbar.
            If doc.ToolBar OrElse True Then Controls.Add(leiste)
            If doc.StatusBar Then Controls.Add(_status)
            AddHandler _flaeche.Scroll, Sub() Anzeigen()
            Aufbauen()
        End Sub

        Private Sub Aufbauen()
            _flaeche.SuspendLayout()
            For Each c As Control In _flaeche.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            For i = 0 To _doc.PageCount - 1
                Dim b = _doc.SeiteAlsBild(i, _dpi)
                _flaeche.Controls.Add(New PictureBox With {.Image = b, .Size = b.Size, .Margin = New Padding(20, 10, 20, 10), .BorderStyle = BorderStyle.FixedSingle})
            Next
            _flaeche.ResumeLayout()
            Anzeigen()
        End Sub

        Private Sub Zoom(f As Single)
            _dpi = Math.Max(24, Math.Min(300, _dpi * f))
            Aufbauen()
        End Sub

        Private Function AktuelleSeite() As Integer
            For i = _flaeche.Controls.Count - 1 To 0 Step -1
                If _flaeche.Controls(i).Top <= 20 Then Return i
            Next
            Return 0
        End Function

        Private Sub Blaettern(d As Integer)
            Dim n = Math.Max(0, Math.Min(_flaeche.Controls.Count - 1, AktuelleSeite() + d))
            If n < _flaeche.Controls.Count Then _flaeche.ScrollControlIntoView(_flaeche.Controls(n))
            Anzeigen()
        End Sub

        Private Sub Anzeigen()
            _seite.Text = "Seite " & (AktuelleSeite() + 1) & " von " & _doc.PageCount
        End Sub
    End Class
End Namespace
