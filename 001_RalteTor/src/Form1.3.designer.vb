Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProtokollierungEinschaltenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VNavPaneItem6 As VIBlend.WinForms.Controls.vNavPaneItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Uckalender1 As RalteTor.uckalender
    Friend WithEvents Uckalender2 As RalteTor.uckalender
    Private WithEvents KryptonSplitContainer1 As ComponentFactory.Krypton.Toolkit.KryptonSplitContainer
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents VNavPaneItem7 As VIBlend.WinForms.Controls.vNavPaneItem
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Ucreparatur1 As RalteTor.ucreparatur
    Friend WithEvents Ucreparaturauftraege1 As RalteTor.ucreparaturauftraege
    Friend WithEvents FirmaWechselnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslbldb As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Ucauswertung1 As RalteTor.ucauswertung
    Friend WithEvents UcPOS1 As RalteTor.ucPOS
    Friend WithEvents UcPOSEinstellungen1 As RalteTor.ucPOSEinstellungen
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Boneinstellungen1 As RalteTor.boneinstellungen
    Friend WithEvents Benutzerverwaltung1 As RalteTor.benutzerverwaltung
    Friend WithEvents Sperrbildschirm1 As RalteTor.sperrbildschirm
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BenutzerWechselnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar2 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Uconline1 As RalteTor.uconline
    Friend WithEvents VNavPaneItem9 As VIBlend.WinForms.Controls.vNavPaneItem
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Ucartikelstatistik1 As RalteTor.ucartikelstatistik
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As New System.Windows.Forms.PictureBox With {.Name = "PictureBox21", .Image = My.Resources.Resources.world_256, .Location = New System.Drawing.Point(17, 420), .Size = New System.Drawing.Size(105, 109), .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom}
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Uclieferanten1 As RalteTor.uclieferanten
    Friend WithEvents ItemPanel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents VNavPaneItem8 As VIBlend.WinForms.Controls.vNavPaneItem

End Class
