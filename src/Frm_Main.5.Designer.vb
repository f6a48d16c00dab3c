Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents NToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionsSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionsAvecRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N70ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N700ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N7000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplesDe25ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplesDe250ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeÉvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTitreMenu As System.Windows.Forms.Panel
    Friend WithEvents LabelMenuClique As System.Windows.Forms.Label
    Friend WithEvents ButtonGenerer As System.Windows.Forms.Button
    Friend WithEvents PanelArdoise As System.Windows.Forms.Panel
    Friend WithEvents LabelArdoise As System.Windows.Forms.Label
    Friend WithEvents GroupBoxTailleNbres As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTailleMin As System.Windows.Forms.Label
    Friend WithEvents ExtendedTextboxMax As CalculMental.ExtendedTextbox
    Friend WithEvents ExtendedTextboxMin As CalculMental.ExtendedTextbox
    Friend WithEvents LabelTailleMax As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMixTables As System.Windows.Forms.CheckBox
    Friend WithEvents LabelScore As System.Windows.Forms.Label
    Friend WithEvents ButtonVerifier As System.Windows.Forms.Button
    Friend WithEvents MultiplicationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
