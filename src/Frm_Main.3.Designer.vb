Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents EcartsEntre2Nombres100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EcartsEntre2Nombres1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Doubles50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Moitiés100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtendedTextbox1 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox10 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox9 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox8 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox7 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox6 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox5 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox4 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox3 As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextbox2 As CalculMental.ExtendedTextbox
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombrePairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreImpairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnMultipleDe5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem

End Class
