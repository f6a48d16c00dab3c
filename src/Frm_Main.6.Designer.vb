Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents DiviserPar5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiviserPar20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiviserPar50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplierPar1112ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ10ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ20ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ100ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DizaineSupérieureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AB10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents De50À70IlYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents À270ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents À2037ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
End Class
