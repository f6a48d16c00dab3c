' Declares the main form's state: one slot for a menu entry, two general integer bounds, a success
' counter, the designer's component container and the form's menu items. The DesignerGenerated
' attribute ties the class to the Windows Forms designer. Every menu item is declared WithEvents,
' so methods of this class can react to it through Handles clauses. No field gets a value here, so
' each starts at its type's default until some code assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Constantes"

    ''' <summary>
    ''' Holds a single menu entry reference, which starts as Nothing, so any use before it is
    ''' assigned needs a Nothing check.
    ''' </summary>
    Dim MenuClique As ToolStripItem
#End Region

#Region "Variables Déclarées"


    ''' <summary>
    ''' Like any Integer field, min and max both start at 0, so a range built from them before they
    ''' are set covers only the value 0.
    ''' </summary>
    Dim min As Integer 'Minimum pour usages divers
    Dim max As Integer 'Maximum pour usages divers


    'POUR LES CALCULS VMI
    ReadOnly NbDroite As Integer



#End Region


#Region "Variables Pour Etoile et Score"

    ' ''' <summary>
    ' ''' Variable à incrémenter à chaque bonne réponse. Cette variable est utilisée pour savoir quelle étoile doit être allumée quand toutes les réponses sont justes
    ' ''' </summary>
    Dim Reussite As Integer
#End Region

#Region "Variables Pour Les Calculs Aléatoires"
#End Region

    ''' <summary>
    ''' Container for the designer's non-visual components; it stays Nothing until something creates
    ''' it, so disposing code must check it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, methods can attach to this item's events by a Handles clause, and assigning
    ''' a new item to the field moves those handlers onto the new one.
    ''' </summary>
    Friend WithEvents DivisionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca15dToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca15eToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca15fToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X8ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents X30ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca16dToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca16eToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca16fToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca16gToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca16hToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NbresRepèresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X10ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X1000ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca18dToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca18eToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3ca18fToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents X1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3cr01aToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3cr01bToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MariagesDeNombresToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents C3cr02aToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3cr02bToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3cr02cToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SommeDentiersÀ2ChiffresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DifférenceDentiersÀ2ChiffresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SommeDeDécimauxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DifférenceDeDécimauxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C3cr05ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Double100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Moitié100ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents QuadrupleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MultiplierPar5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MultiplierPar20ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MultiplierPar50ToolStripMenuItem As ToolStripMenuItem

End Class
