Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cycle2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculAutomatiséToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cycle3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetrancherUnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivisionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Décomposer10Avec5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Décomposer20Avec10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculer20037ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculer2050ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Double10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableDu2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableX5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplierPar100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Moitié10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculRéfléchiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter7À98ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ajouter5À236ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionsSansRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddtionsAvecRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
