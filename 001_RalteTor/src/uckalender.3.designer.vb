Partial Class uckalender
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents StundeVorherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundeVorherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundeVorherToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundeVorherToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundeVorherToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerEMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinutenVorherToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
End Class
