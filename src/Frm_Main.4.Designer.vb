Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Calculer200500ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Enlever7à98ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Enlever5à236ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MariagesDeNombresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrilleDesCompétencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀUnNombrePairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀUnNombreImpairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀUnNombreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀUnMultipleDe5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀUnNombreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NombresPairsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NombreEntiersDeDizainesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculAutomatiséToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculRéfléchiToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrilleDeCompétencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher10ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher100ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionsSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionsAvecRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
End Class
