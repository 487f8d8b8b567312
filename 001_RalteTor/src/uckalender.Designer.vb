Partial Class uckalender
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CalendarHighlightRange1 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Dim CalendarHighlightRange2 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Dim CalendarHighlightRange3 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Dim CalendarHighlightRange4 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Dim CalendarHighlightRange5 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Dim CalendarHighlightRange6 As System.Windows.Forms.Calendar.CalendarHighlightRange = New System.Windows.Forms.Calendar.CalendarHighlightRange()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ZeitspanneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextFarbigMarkierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrünToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GelbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EigeneFarbeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FarbeEntfernenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HintergrundmusterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KreuzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProzentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.NichtsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HintergrundbildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmDiesemComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundeVorherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundeVorherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundeVorherToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundeVorherToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundeVorherToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PerSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PerEMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutenVorherToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StundenVorherToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TageVorherToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErinnerungEntfernenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BildausrichtungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UntenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechtsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TerminBearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbfrei = New System.Windows.Forms.CheckBox()
        Me.cbtag = New System.Windows.Forms.CheckBox()
        Me.cbarbeitswoche = New System.Windows.Forms.CheckBox()
        Me.cbwoche = New System.Windows.Forms.CheckBox()
        Me.cbmonat = New System.Windows.Forms.CheckBox()
        Me.lbltstart = New System.Windows.Forms.Label()
        Me.lbltend = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MonthView1 = New System.Windows.Forms.Calendar.MonthView()
        Me.Calendar1 = New System.Windows.Forms.Calendar.Calendar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZeitspanneToolStripMenuItem, Me.ToolStripSeparator2, Me.TextFarbigMarkierenToolStripMenuItem, Me.HintergrundmusterToolStripMenuItem, Me.ToolStripSeparator1, Me.HintergrundbildToolStripMenuItem, Me.BildausrichtungToolStripMenuItem, Me.ToolStripSeparator4, Me.TerminBearbeitenToolStripMenuItem, Me.TerminLöschenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(206, 198)
        '
        'ZeitspanneToolStripMenuItem
        '
        Me.ZeitspanneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinutenToolStripMenuItem, Me.MinutenToolStripMenuItem1, Me.MinutenToolStripMenuItem2, Me.MinutenToolStripMenuItem3, Me.MinutenToolStripMenuItem4, Me.MinutenToolStripMenuItem5})
        Me.ZeitspanneToolStripMenuItem.Name = "ZeitspanneToolStripMenuItem"
        Me.ZeitspanneToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ZeitspanneToolStripMenuItem.Text = "Zeiteinteilung"
        '
        'MinutenToolStripMenuItem
        '
        Me.MinutenToolStripMenuItem.Name = "MinutenToolStripMenuItem"
        Me.MinutenToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem.Text = "5 Minuten"
        '
        'MinutenToolStripMenuItem1
        '
        Me.MinutenToolStripMenuItem1.Name = "MinutenToolStripMenuItem1"
        Me.MinutenToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem1.Text = "6 Minuten"
        '
        'MinutenToolStripMenuItem2
        '
        Me.MinutenToolStripMenuItem2.Name = "MinutenToolStripMenuItem2"
        Me.MinutenToolStripMenuItem2.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem2.Text = "10 Minuten"
        '
        'MinutenToolStripMenuItem3
        '
        Me.MinutenToolStripMenuItem3.Name = "MinutenToolStripMenuItem3"
        Me.MinutenToolStripMenuItem3.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem3.Text = "15 Minuten"
        '
        'MinutenToolStripMenuItem4
        '
        Me.MinutenToolStripMenuItem4.Name = "MinutenToolStripMenuItem4"
        Me.MinutenToolStripMenuItem4.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem4.Text = "30 Minuten"
        '
        'MinutenToolStripMenuItem5
        '
        Me.MinutenToolStripMenuItem5.Name = "MinutenToolStripMenuItem5"
        Me.MinutenToolStripMenuItem5.Size = New System.Drawing.Size(134, 22)
        Me.MinutenToolStripMenuItem5.Text = "60 Minuten"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(202, 6)
        '
        'TextFarbigMarkierenToolStripMenuItem
        '
        Me.TextFarbigMarkierenToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.TextFarbigMarkierenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RotToolStripMenuItem, Me.BlauToolStripMenuItem, Me.GrünToolStripMenuItem, Me.GelbToolStripMenuItem, Me.EigeneFarbeToolStripMenuItem, Me.ToolStripSeparator5, Me.FarbeEntfernenToolStripMenuItem})
        Me.TextFarbigMarkierenToolStripMenuItem.Name = "TextFarbigMarkierenToolStripMenuItem"
        Me.TextFarbigMarkierenToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TextFarbigMarkierenToolStripMenuItem.Text = "Termin farbig markieren:"
        '
        'RotToolStripMenuItem
        '
        Me.RotToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.RotToolStripMenuItem.Name = "RotToolStripMenuItem"
        Me.RotToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.RotToolStripMenuItem.Text = "Rot"
        '
        'BlauToolStripMenuItem
        '
        Me.BlauToolStripMenuItem.BackColor = System.Drawing.Color.DodgerBlue
        Me.BlauToolStripMenuItem.Name = "BlauToolStripMenuItem"
        Me.BlauToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.BlauToolStripMenuItem.Text = "Blau"
        '
        'GrünToolStripMenuItem
        '
        Me.GrünToolStripMenuItem.BackColor = System.Drawing.Color.LawnGreen
        Me.GrünToolStripMenuItem.Name = "GrünToolStripMenuItem"
        Me.GrünToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.GrünToolStripMenuItem.Text = "Grün"
        '
        'GelbToolStripMenuItem
        '
        Me.GelbToolStripMenuItem.BackColor = System.Drawing.Color.Yellow
        Me.GelbToolStripMenuItem.Name = "GelbToolStripMenuItem"
        Me.GelbToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.GelbToolStripMenuItem.Text = "Gelb"
        '
        'EigeneFarbeToolStripMenuItem
        '
        Me.EigeneFarbeToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EigeneFarbeToolStripMenuItem.Name = "EigeneFarbeToolStripMenuItem"
        Me.EigeneFarbeToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.EigeneFarbeToolStripMenuItem.Text = "Eigene Farbe"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(154, 6)
        '
        'FarbeEntfernenToolStripMenuItem
        '
        Me.FarbeEntfernenToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.FarbeEntfernenToolStripMenuItem.Name = "FarbeEntfernenToolStripMenuItem"
        Me.FarbeEntfernenToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FarbeEntfernenToolStripMenuItem.Text = "Farbe entfernen"
        '
        'HintergrundmusterToolStripMenuItem
        '
        Me.HintergrundmusterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiagonalToolStripMenuItem, Me.VerticalToolStripMenuItem, Me.HorizontalToolStripMenuItem, Me.KreuzToolStripMenuItem, Me.WelleToolStripMenuItem, Me.ProzentToolStripMenuItem, Me.ToolStripSeparator3, Me.NichtsToolStripMenuItem})
        Me.HintergrundmusterToolStripMenuItem.Name = "HintergrundmusterToolStripMenuItem"
        Me.HintergrundmusterToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.HintergrundmusterToolStripMenuItem.Text = "Hintergrundmuster"
        '
        'DiagonalToolStripMenuItem
        '
        Me.DiagonalToolStripMenuItem.Name = "DiagonalToolStripMenuItem"
        Me.DiagonalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.DiagonalToolStripMenuItem.Text = "Diagonal  ///"
        '
        'VerticalToolStripMenuItem
        '
        Me.VerticalToolStripMenuItem.Name = "VerticalToolStripMenuItem"
        Me.VerticalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.VerticalToolStripMenuItem.Text = "Vertikal  | | |"
        '
        'HorizontalToolStripMenuItem
        '
        Me.HorizontalToolStripMenuItem.Name = "HorizontalToolStripMenuItem"
        Me.HorizontalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.HorizontalToolStripMenuItem.Text = "Horizontal  ---"
        '
        'KreuzToolStripMenuItem
        '
        Me.KreuzToolStripMenuItem.Name = "KreuzToolStripMenuItem"
        Me.KreuzToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.KreuzToolStripMenuItem.Text = "Kreuz xxx"
        '
        'WelleToolStripMenuItem
        '
        Me.WelleToolStripMenuItem.Name = "WelleToolStripMenuItem"
        Me.WelleToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.WelleToolStripMenuItem.Text = "Welle ~~~"
        '
        'ProzentToolStripMenuItem
        '
        Me.ProzentToolStripMenuItem.Name = "ProzentToolStripMenuItem"
        Me.ProzentToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ProzentToolStripMenuItem.Text = "Prozent"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(162, 6)
        '
        'NichtsToolStripMenuItem
        '
        Me.NichtsToolStripMenuItem.Name = "NichtsToolStripMenuItem"
        Me.NichtsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NichtsToolStripMenuItem.Text = "Muster entfernen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(202, 6)
        '
        'HintergrundbildToolStripMenuItem
        '
        Me.HintergrundbildToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AmDiesemComputerToolStripMenuItem, Me.PerSMSToolStripMenuItem, Me.PerEMailToolStripMenuItem, Me.ErinnerungEntfernenToolStripMenuItem})
        Me.HintergrundbildToolStripMenuItem.Name = "HintergrundbildToolStripMenuItem"
        Me.HintergrundbildToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.HintergrundbildToolStripMenuItem.Text = "Erinnerung"
        '
        'AmDiesemComputerToolStripMenuItem
        '
        Me.AmDiesemComputerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinutenVorherToolStripMenuItem, Me.MinutenVorherToolStripMenuItem1, Me.MinutenVorherToolStripMenuItem2, Me.MinutenVorherToolStripMenuItem3, Me.MinutenVorherToolStripMenuItem4, Me.MinutenVorherToolStripMenuItem5, Me.StundeVorherToolStripMenuItem, Me.StundeVorherToolStripMenuItem1, Me.StundeVorherToolStripMenuItem2, Me.StundeVorherToolStripMenuItem3, Me.StundeVorherToolStripMenuItem4, Me.TageVorherToolStripMenuItem, Me.TageVorherToolStripMenuItem1, Me.TageVorherToolStripMenuItem2, Me.TageVorherToolStripMenuItem3, Me.TageVorherToolStripMenuItem4, Me.TageVorherToolStripMenuItem5})
        Me.AmDiesemComputerToolStripMenuItem.Name = "AmDiesemComputerToolStripMenuItem"
        Me.AmDiesemComputerToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AmDiesemComputerToolStripMenuItem.Text = "am diesem Computer"
        '
        'MinutenVorherToolStripMenuItem
        '
        Me.MinutenVorherToolStripMenuItem.Name = "MinutenVorherToolStripMenuItem"
        Me.MinutenVorherToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem.Text = "5 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem1
        '
        Me.MinutenVorherToolStripMenuItem1.Name = "MinutenVorherToolStripMenuItem1"
        Me.MinutenVorherToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem1.Text = "10 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem2
        '
        Me.MinutenVorherToolStripMenuItem2.Name = "MinutenVorherToolStripMenuItem2"
        Me.MinutenVorherToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem2.Text = "15 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem3
        '
        Me.MinutenVorherToolStripMenuItem3.Name = "MinutenVorherToolStripMenuItem3"
        Me.MinutenVorherToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem3.Text = "30 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem4
        '
        Me.MinutenVorherToolStripMenuItem4.Name = "MinutenVorherToolStripMenuItem4"
        Me.MinutenVorherToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem4.Text = "45 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem5
        '
        Me.MinutenVorherToolStripMenuItem5.Name = "MinutenVorherToolStripMenuItem5"
        Me.MinutenVorherToolStripMenuItem5.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem5.Text = "60 Minuten vorher"
        '
        'StundeVorherToolStripMenuItem
        '
        Me.StundeVorherToolStripMenuItem.Name = "StundeVorherToolStripMenuItem"
        Me.StundeVorherToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.StundeVorherToolStripMenuItem.Text = "2 Stunde vorher"
        '
        'StundeVorherToolStripMenuItem1
        '
        Me.StundeVorherToolStripMenuItem1.Name = "StundeVorherToolStripMenuItem1"
        Me.StundeVorherToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.StundeVorherToolStripMenuItem1.Text = "4 Stunde vorher"
        '
        'StundeVorherToolStripMenuItem2
        '
        Me.StundeVorherToolStripMenuItem2.Name = "StundeVorherToolStripMenuItem2"
        Me.StundeVorherToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.StundeVorherToolStripMenuItem2.Text = "6 Stunde vorher"
        '
        'StundeVorherToolStripMenuItem3
        '
        Me.StundeVorherToolStripMenuItem3.Name = "StundeVorherToolStripMenuItem3"
        Me.StundeVorherToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.StundeVorherToolStripMenuItem3.Text = "12 Stunde vorher"
        '
        'StundeVorherToolStripMenuItem4
        '
        Me.StundeVorherToolStripMenuItem4.Name = "StundeVorherToolStripMenuItem4"
        Me.StundeVorherToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.StundeVorherToolStripMenuItem4.Text = "24 Stunde vorher"
        '
        'TageVorherToolStripMenuItem
        '
        Me.TageVorherToolStripMenuItem.Name = "TageVorherToolStripMenuItem"
        Me.TageVorherToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem.Text = "2 Tage vorher"
        '
        'TageVorherToolStripMenuItem1
        '
        Me.TageVorherToolStripMenuItem1.Name = "TageVorherToolStripMenuItem1"
        Me.TageVorherToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem1.Text = "4 Tage vorher"
        '
        'TageVorherToolStripMenuItem2
        '
        Me.TageVorherToolStripMenuItem2.Name = "TageVorherToolStripMenuItem2"
        Me.TageVorherToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem2.Text = "6 Tage vorher"
        '
        'TageVorherToolStripMenuItem3
        '
        Me.TageVorherToolStripMenuItem3.Name = "TageVorherToolStripMenuItem3"
        Me.TageVorherToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem3.Text = "7 Tage vorher"
        '
        'TageVorherToolStripMenuItem4
        '
        Me.TageVorherToolStripMenuItem4.Name = "TageVorherToolStripMenuItem4"
        Me.TageVorherToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem4.Text = "14 Tage vorher"
        '
        'TageVorherToolStripMenuItem5
        '
        Me.TageVorherToolStripMenuItem5.Name = "TageVorherToolStripMenuItem5"
        Me.TageVorherToolStripMenuItem5.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem5.Text = "28 Tage vorher"
        '
        'PerSMSToolStripMenuItem
        '
        Me.PerSMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinutenVorherToolStripMenuItem6, Me.MinutenVorherToolStripMenuItem7, Me.MinutenVorherToolStripMenuItem8, Me.MinutenVorherToolStripMenuItem9, Me.MinutenVorherToolStripMenuItem10, Me.MinutenVorherToolStripMenuItem11, Me.StundenVorherToolStripMenuItem, Me.StundenVorherToolStripMenuItem1, Me.StundenVorherToolStripMenuItem2, Me.StundenVorherToolStripMenuItem3, Me.StundenVorherToolStripMenuItem4, Me.TageVorherToolStripMenuItem6, Me.TageVorherToolStripMenuItem7, Me.TageVorherToolStripMenuItem8, Me.TageVorherToolStripMenuItem9, Me.TageVorherToolStripMenuItem10, Me.ToolStripMenuItem2})
        Me.PerSMSToolStripMenuItem.Name = "PerSMSToolStripMenuItem"
        Me.PerSMSToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PerSMSToolStripMenuItem.Text = "per SMS"
        '
        'MinutenVorherToolStripMenuItem6
        '
        Me.MinutenVorherToolStripMenuItem6.Name = "MinutenVorherToolStripMenuItem6"
        Me.MinutenVorherToolStripMenuItem6.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem6.Text = "5 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem7
        '
        Me.MinutenVorherToolStripMenuItem7.Name = "MinutenVorherToolStripMenuItem7"
        Me.MinutenVorherToolStripMenuItem7.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem7.Text = "10 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem8
        '
        Me.MinutenVorherToolStripMenuItem8.Name = "MinutenVorherToolStripMenuItem8"
        Me.MinutenVorherToolStripMenuItem8.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem8.Text = "15 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem9
        '
        Me.MinutenVorherToolStripMenuItem9.Name = "MinutenVorherToolStripMenuItem9"
        Me.MinutenVorherToolStripMenuItem9.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem9.Text = "30 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem10
        '
        Me.MinutenVorherToolStripMenuItem10.Name = "MinutenVorherToolStripMenuItem10"
        Me.MinutenVorherToolStripMenuItem10.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem10.Text = "45 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem11
        '
        Me.MinutenVorherToolStripMenuItem11.Name = "MinutenVorherToolStripMenuItem11"
        Me.MinutenVorherToolStripMenuItem11.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem11.Text = "60 Minuten vorher"
        '
        'StundenVorherToolStripMenuItem
        '
        Me.StundenVorherToolStripMenuItem.Name = "StundenVorherToolStripMenuItem"
        Me.StundenVorherToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem.Text = "2 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem1
        '
        Me.StundenVorherToolStripMenuItem1.Name = "StundenVorherToolStripMenuItem1"
        Me.StundenVorherToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem1.Text = "4 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem2
        '
        Me.StundenVorherToolStripMenuItem2.Name = "StundenVorherToolStripMenuItem2"
        Me.StundenVorherToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem2.Text = "6 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem3
        '
        Me.StundenVorherToolStripMenuItem3.Name = "StundenVorherToolStripMenuItem3"
        Me.StundenVorherToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem3.Text = "12 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem4
        '
        Me.StundenVorherToolStripMenuItem4.Name = "StundenVorherToolStripMenuItem4"
        Me.StundenVorherToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem4.Text = "24 Stunden vorher"
        '
        'TageVorherToolStripMenuItem6
        '
        Me.TageVorherToolStripMenuItem6.Name = "TageVorherToolStripMenuItem6"
        Me.TageVorherToolStripMenuItem6.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem6.Text = "2 Tage vorher"
        '
        'TageVorherToolStripMenuItem7
        '
        Me.TageVorherToolStripMenuItem7.Name = "TageVorherToolStripMenuItem7"
        Me.TageVorherToolStripMenuItem7.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem7.Text = "4 Tage vorher"
        '
        'TageVorherToolStripMenuItem8
        '
        Me.TageVorherToolStripMenuItem8.Name = "TageVorherToolStripMenuItem8"
        Me.TageVorherToolStripMenuItem8.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem8.Text = "6 Tage vorher"
        '
        'TageVorherToolStripMenuItem9
        '
        Me.TageVorherToolStripMenuItem9.Name = "TageVorherToolStripMenuItem9"
        Me.TageVorherToolStripMenuItem9.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem9.Text = "7 Tage vorher"
        '
        'TageVorherToolStripMenuItem10
        '
        Me.TageVorherToolStripMenuItem10.Name = "TageVorherToolStripMenuItem10"
        Me.TageVorherToolStripMenuItem10.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem10.Text = "14 Tage vorher"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem2.Text = "28 Tage vorher"
        '
        'PerEMailToolStripMenuItem
        '
        Me.PerEMailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinutenVorherToolStripMenuItem12, Me.MinutenVorherToolStripMenuItem13, Me.MinutenVorherToolStripMenuItem14, Me.MinutenVorherToolStripMenuItem15, Me.MinutenVorherToolStripMenuItem16, Me.MinutenVorherToolStripMenuItem17, Me.StundenVorherToolStripMenuItem5, Me.StundenVorherToolStripMenuItem6, Me.StundenVorherToolStripMenuItem7, Me.StundenVorherToolStripMenuItem8, Me.StundenVorherToolStripMenuItem9, Me.TageVorherToolStripMenuItem11, Me.TageVorherToolStripMenuItem12, Me.TageVorherToolStripMenuItem13, Me.TageVorherToolStripMenuItem14, Me.TageVorherToolStripMenuItem15, Me.TageVorherToolStripMenuItem16})
        Me.PerEMailToolStripMenuItem.Name = "PerEMailToolStripMenuItem"
        Me.PerEMailToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PerEMailToolStripMenuItem.Text = "per eMail"
        '
        'MinutenVorherToolStripMenuItem12
        '
        Me.MinutenVorherToolStripMenuItem12.Name = "MinutenVorherToolStripMenuItem12"
        Me.MinutenVorherToolStripMenuItem12.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem12.Text = "5 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem13
        '
        Me.MinutenVorherToolStripMenuItem13.Name = "MinutenVorherToolStripMenuItem13"
        Me.MinutenVorherToolStripMenuItem13.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem13.Text = "10 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem14
        '
        Me.MinutenVorherToolStripMenuItem14.Name = "MinutenVorherToolStripMenuItem14"
        Me.MinutenVorherToolStripMenuItem14.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem14.Text = "15 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem15
        '
        Me.MinutenVorherToolStripMenuItem15.Name = "MinutenVorherToolStripMenuItem15"
        Me.MinutenVorherToolStripMenuItem15.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem15.Text = "30 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem16
        '
        Me.MinutenVorherToolStripMenuItem16.Name = "MinutenVorherToolStripMenuItem16"
        Me.MinutenVorherToolStripMenuItem16.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem16.Text = "45 Minuten vorher"
        '
        'MinutenVorherToolStripMenuItem17
        '
        Me.MinutenVorherToolStripMenuItem17.Name = "MinutenVorherToolStripMenuItem17"
        Me.MinutenVorherToolStripMenuItem17.Size = New System.Drawing.Size(171, 22)
        Me.MinutenVorherToolStripMenuItem17.Text = "60 Minuten vorher"
        '
        'StundenVorherToolStripMenuItem5
        '
        Me.StundenVorherToolStripMenuItem5.Name = "StundenVorherToolStripMenuItem5"
        Me.StundenVorherToolStripMenuItem5.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem5.Text = "2 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem6
        '
        Me.StundenVorherToolStripMenuItem6.Name = "StundenVorherToolStripMenuItem6"
        Me.StundenVorherToolStripMenuItem6.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem6.Text = "4 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem7
        '
        Me.StundenVorherToolStripMenuItem7.Name = "StundenVorherToolStripMenuItem7"
        Me.StundenVorherToolStripMenuItem7.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem7.Text = "6 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem8
        '
        Me.StundenVorherToolStripMenuItem8.Name = "StundenVorherToolStripMenuItem8"
        Me.StundenVorherToolStripMenuItem8.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem8.Text = "12 Stunden vorher"
        '
        'StundenVorherToolStripMenuItem9
        '
        Me.StundenVorherToolStripMenuItem9.Name = "StundenVorherToolStripMenuItem9"
        Me.StundenVorherToolStripMenuItem9.Size = New System.Drawing.Size(171, 22)
        Me.StundenVorherToolStripMenuItem9.Text = "24 Stunden vorher"
        '
        'TageVorherToolStripMenuItem11
        '
        Me.TageVorherToolStripMenuItem11.Name = "TageVorherToolStripMenuItem11"
        Me.TageVorherToolStripMenuItem11.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem11.Text = "2 Tage vorher"
        '
        'TageVorherToolStripMenuItem12
        '
        Me.TageVorherToolStripMenuItem12.Name = "TageVorherToolStripMenuItem12"
        Me.TageVorherToolStripMenuItem12.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem12.Text = "4 Tage vorher"
        '
        'TageVorherToolStripMenuItem13
        '
        Me.TageVorherToolStripMenuItem13.Name = "TageVorherToolStripMenuItem13"
        Me.TageVorherToolStripMenuItem13.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem13.Text = "6 Tage vorher"
        '
        'TageVorherToolStripMenuItem14
        '
        Me.TageVorherToolStripMenuItem14.Name = "TageVorherToolStripMenuItem14"
        Me.TageVorherToolStripMenuItem14.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem14.Text = "7 Tage vorher"
        '
        'TageVorherToolStripMenuItem15
        '
        Me.TageVorherToolStripMenuItem15.Name = "TageVorherToolStripMenuItem15"
        Me.TageVorherToolStripMenuItem15.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem15.Text = "14 Tage vorher"
        '
        'TageVorherToolStripMenuItem16
        '
        Me.TageVorherToolStripMenuItem16.Name = "TageVorherToolStripMenuItem16"
        Me.TageVorherToolStripMenuItem16.Size = New System.Drawing.Size(171, 22)
        Me.TageVorherToolStripMenuItem16.Text = "28 Tage vorher"
        '
        'ErinnerungEntfernenToolStripMenuItem
        '
        Me.ErinnerungEntfernenToolStripMenuItem.Name = "ErinnerungEntfernenToolStripMenuItem"
        Me.ErinnerungEntfernenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ErinnerungEntfernenToolStripMenuItem.Text = "Erinnerung entfernen"
        '
        'BildausrichtungToolStripMenuItem
        '
        Me.BildausrichtungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObenToolStripMenuItem, Me.UntenToolStripMenuItem, Me.LinksToolStripMenuItem, Me.RechtsToolStripMenuItem})
        Me.BildausrichtungToolStripMenuItem.Name = "BildausrichtungToolStripMenuItem"
        Me.BildausrichtungToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.BildausrichtungToolStripMenuItem.Text = "Bildausrichtung"
        '
        'ObenToolStripMenuItem
        '
        Me.ObenToolStripMenuItem.Name = "ObenToolStripMenuItem"
        Me.ObenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ObenToolStripMenuItem.Text = "oben"
        '
        'UntenToolStripMenuItem
        '
        Me.UntenToolStripMenuItem.Name = "UntenToolStripMenuItem"
        Me.UntenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UntenToolStripMenuItem.Text = "unten"
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        Me.LinksToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LinksToolStripMenuItem.Text = "links"
        '
        'RechtsToolStripMenuItem
        '
        Me.RechtsToolStripMenuItem.Name = "RechtsToolStripMenuItem"
        Me.RechtsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RechtsToolStripMenuItem.Text = "rechts"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(202, 6)
        '
        'TerminBearbeitenToolStripMenuItem
        '
        Me.TerminBearbeitenToolStripMenuItem.Name = "TerminBearbeitenToolStripMenuItem"
        Me.TerminBearbeitenToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TerminBearbeitenToolStripMenuItem.Text = "Termin bearbeiten"
        '
        'TerminLöschenToolStripMenuItem
        '
        Me.TerminLöschenToolStripMenuItem.Name = "TerminLöschenToolStripMenuItem"
        Me.TerminLöschenToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TerminLöschenToolStripMenuItem.Text = "Termin löschen"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbfrei)
        Me.GroupBox1.Controls.Add(Me.cbtag)
        Me.GroupBox1.Controls.Add(Me.cbarbeitswoche)
        Me.GroupBox1.Controls.Add(Me.cbwoche)
        Me.GroupBox1.Controls.Add(Me.cbmonat)
        Me.GroupBox1.Location = New System.Drawing.Point(190, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(199, 67)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Terminansicht:"
        '
        'cbfrei
        '
        Me.cbfrei.AutoSize = True
        Me.cbfrei.Location = New System.Drawing.Point(153, 42)
        Me.cbfrei.Name = "cbfrei"
        Me.cbfrei.Size = New System.Drawing.Size(40, 17)
        Me.cbfrei.TabIndex = 4
        Me.cbfrei.Text = "frei"
        Me.cbfrei.UseVisualStyleBackColor = True
        '
        'cbtag
        '
        Me.cbtag.AutoSize = True
        Me.cbtag.Location = New System.Drawing.Point(102, 42)
        Me.cbtag.Name = "cbtag"
        Me.cbtag.Size = New System.Drawing.Size(45, 17)
        Me.cbtag.TabIndex = 3
        Me.cbtag.Text = "Tag"
        Me.cbtag.UseVisualStyleBackColor = True
        '
        'cbarbeitswoche
        '
        Me.cbarbeitswoche.AutoSize = True
        Me.cbarbeitswoche.Location = New System.Drawing.Point(6, 42)
        Me.cbarbeitswoche.Name = "cbarbeitswoche"
        Me.cbarbeitswoche.Size = New System.Drawing.Size(90, 17)
        Me.cbarbeitswoche.TabIndex = 2
        Me.cbarbeitswoche.Text = "Arbeitswoche"
        Me.cbarbeitswoche.UseVisualStyleBackColor = True
        '
        'cbwoche
        '
        Me.cbwoche.AutoSize = True
        Me.cbwoche.Location = New System.Drawing.Point(102, 19)
        Me.cbwoche.Name = "cbwoche"
        Me.cbwoche.Size = New System.Drawing.Size(61, 17)
        Me.cbwoche.TabIndex = 1
        Me.cbwoche.Text = "Woche"
        Me.cbwoche.UseVisualStyleBackColor = True
        '
        'cbmonat
        '
        Me.cbmonat.AutoSize = True
        Me.cbmonat.Location = New System.Drawing.Point(6, 19)
        Me.cbmonat.Name = "cbmonat"
        Me.cbmonat.Size = New System.Drawing.Size(56, 17)
        Me.cbmonat.TabIndex = 0
        Me.cbmonat.Text = "Monat"
        Me.cbmonat.UseVisualStyleBackColor = True
        '
        'lbltstart
        '
        Me.lbltstart.AutoSize = True
        Me.lbltstart.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltstart.Location = New System.Drawing.Point(450, 39)
        Me.lbltstart.Name = "lbltstart"
        Me.lbltstart.Size = New System.Drawing.Size(17, 17)
        Me.lbltstart.TabIndex = 6
        Me.lbltstart.Text = "..."
        '
        'lbltend
        '
        Me.lbltend.AutoSize = True
        Me.lbltend.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltend.Location = New System.Drawing.Point(450, 53)
        Me.lbltend.Name = "lbltend"
        Me.lbltend.Size = New System.Drawing.Size(17, 17)
        Me.lbltend.TabIndex = 7
        Me.lbltend.Text = "..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(395, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Start:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(395, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Ende:"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'MonthView1
        '
        Me.MonthView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MonthView1.ItemPadding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.MonthView1.Location = New System.Drawing.Point(3, 0)
        Me.MonthView1.MaxSelectionCount = 700
        Me.MonthView1.Name = "MonthView1"
        Me.MonthView1.Size = New System.Drawing.Size(189, 691)
        Me.MonthView1.TabIndex = 11
        '
        'Calendar1
        '
        Me.Calendar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calendar1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Calendar1.DefaultStartTime = System.TimeSpan.Parse("08:30:00")
        Me.Calendar1.FirstDayOfWeek = System.DayOfWeek.Monday
        CalendarHighlightRange1.DayOfWeek = System.DayOfWeek.Monday
        CalendarHighlightRange1.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange1.StartTime = System.TimeSpan.Parse("08:00:00")
        CalendarHighlightRange2.DayOfWeek = System.DayOfWeek.Tuesday
        CalendarHighlightRange2.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange2.StartTime = System.TimeSpan.Parse("08:00:00")
        CalendarHighlightRange3.DayOfWeek = System.DayOfWeek.Wednesday
        CalendarHighlightRange3.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange3.StartTime = System.TimeSpan.Parse("08:00:00")
        CalendarHighlightRange4.DayOfWeek = System.DayOfWeek.Thursday
        CalendarHighlightRange4.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange4.StartTime = System.TimeSpan.Parse("08:00:00")
        CalendarHighlightRange5.DayOfWeek = System.DayOfWeek.Friday
        CalendarHighlightRange5.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange5.StartTime = System.TimeSpan.Parse("08:00:00")
        CalendarHighlightRange6.DayOfWeek = System.DayOfWeek.Saturday
        CalendarHighlightRange6.EndTime = System.TimeSpan.Parse("18:00:00")
        CalendarHighlightRange6.StartTime = System.TimeSpan.Parse("08:00:00")
        Me.Calendar1.HighlightRanges = New System.Windows.Forms.Calendar.CalendarHighlightRange() {CalendarHighlightRange1, CalendarHighlightRange2, CalendarHighlightRange3, CalendarHighlightRange4, CalendarHighlightRange5, CalendarHighlightRange6}
        Me.Calendar1.Location = New System.Drawing.Point(190, 76)
        Me.Calendar1.MaximumFullDays = 700
        Me.Calendar1.MaximumViewDays = 700
        Me.Calendar1.Name = "Calendar1"
        Me.Calendar1.Size = New System.Drawing.Size(810, 618)
        Me.Calendar1.TabIndex = 12
        Me.Calendar1.Text = "Calendar1"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(395, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 17)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Termin:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.Beige
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(453, 7)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(506, 35)
        Me.RichTextBox1.TabIndex = 14
        Me.RichTextBox1.Text = ""
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(928, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 21)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "drucken"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "SYLERIX-Auftrag Terminkalender"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'uckalender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Calendar1)
        Me.Controls.Add(Me.MonthView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbltend)
        Me.Controls.Add(Me.lbltstart)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "uckalender"
        Me.Size = New System.Drawing.Size(1000, 694)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
