Partial Class uckalender
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ZeitspanneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFarbigMarkierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrünToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GelbToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EigeneFarbeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminBearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HintergrundmusterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KreuzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NichtsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProzentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HintergrundbildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BildausrichtungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ObenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UntenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechtsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmDiesemComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem

End Class
