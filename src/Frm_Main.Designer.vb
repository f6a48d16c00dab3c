Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeÉvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cycle2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculAutomatiséToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnNombrePairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnNombreImpairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnNombreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnMultipleDe5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnNombreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer20037ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer2050ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer200500ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AB10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetrancherUnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀUnNombrePairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀUnNombreImpairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀUnNombreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀUnMultipleDe5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀUnNombreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Décomposer10Avec5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Décomposer20Avec10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ10ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ20ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DizaineSupérieureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.De50À70IlYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Double10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableDu2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableX5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplierPar100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivisionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Moitié10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculRéfléchiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter7À98ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ajouter5À236ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Enlever7à98ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Enlever5à236ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsSansRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddtionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EcartsEntre2Nombres100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EcartsEntre2Nombres1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MariagesDeNombresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Doubles50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Moitiés100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NombresPairsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NombreEntiersDeDizainesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrilleDesCompétencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cycle3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculAutomatiséToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplesDe25ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplesDe250ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher10ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionsSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N70ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N700ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N7000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.À270ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.À2037ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.X8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nx10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nx100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nx1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X8ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.X30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.X1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivisionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NbresRepèresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculRéfléchiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MariagesDeNombresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommeDentiersÀ2ChiffresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommeDeDécimauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DifférenceDeDécimauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Double100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Moitié100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuadrupleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplierPar5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplierPar20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplierPar50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiviserPar5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiviserPar20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiviserPar50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplierPar1112ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrilleDeCompétencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelTitreMenu = New System.Windows.Forms.Panel()
        Me.LabelMenuClique = New System.Windows.Forms.Label()
        Me.ButtonGenerer = New System.Windows.Forms.Button()
        Me.PanelArdoise = New System.Windows.Forms.Panel()
        Me.LabelArdoise = New System.Windows.Forms.Label()
        Me.GroupBoxTailleNbres = New System.Windows.Forms.GroupBox()
        Me.LabelTailleMin = New System.Windows.Forms.Label()
        Me.LabelTailleMax = New System.Windows.Forms.Label()
        Me.CheckBoxMixTables = New System.Windows.Forms.CheckBox()
        Me.LabelScore = New System.Windows.Forms.Label()
        Me.ButtonVerifier = New System.Windows.Forms.Button()
        Me.TablesToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtendedTextboxMax = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextboxMin = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox10 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox9 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox8 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox7 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox6 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox5 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox4 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox3 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox2 = New CalculMental.ExtendedTextbox()
        Me.ExtendedTextbox1 = New CalculMental.ExtendedTextbox()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelTitreMenu.SuspendLayout()
        Me.PanelArdoise.SuspendLayout()
        Me.GroupBoxTailleNbres.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.Cycle2ToolStripMenuItem, Me.Cycle3ToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(670, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModeÉvaluationToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'ModeÉvaluationToolStripMenuItem
        '
        Me.ModeÉvaluationToolStripMenuItem.Name = "ModeÉvaluationToolStripMenuItem"
        Me.ModeÉvaluationToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ModeÉvaluationToolStripMenuItem.Text = "Mode évaluation"
        Me.ModeÉvaluationToolStripMenuItem.ToolTipText = "Une seule correction possible."
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'Cycle2ToolStripMenuItem
        '
        Me.Cycle2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculAutomatiséToolStripMenuItem, Me.CalculRéfléchiToolStripMenuItem, Me.GrilleDesCompétencesToolStripMenuItem})
        Me.Cycle2ToolStripMenuItem.Name = "Cycle2ToolStripMenuItem"
        Me.Cycle2ToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.Cycle2ToolStripMenuItem.Text = "Cycle 2"
        '
        'CalculAutomatiséToolStripMenuItem
        '
        Me.CalculAutomatiséToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdditionToolStripMenuItem, Me.SoustractionToolStripMenuItem, Me.ComplementToolStripMenuItem, Me.MultiplicationToolStripMenuItem, Me.DivisionToolStripMenuItem})
        Me.CalculAutomatiséToolStripMenuItem.Name = "CalculAutomatiséToolStripMenuItem"
        Me.CalculAutomatiséToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CalculAutomatiséToolStripMenuItem.Text = "Calcul automatisé"
        '
        'AdditionToolStripMenuItem
        '
        Me.AdditionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ajouter1ToolStripMenuItem, Me.Ajouter2ToolStripMenuItem, Me.Ajouter5ToolStripMenuItem, Me.Ajouter10ToolStripMenuItem, Me.Ajouter100ToolStripMenuItem, Me.TablesToolStripMenuItem, Me.CalculerToolStripMenuItem, Me.Calculer20037ToolStripMenuItem, Me.Calculer2050ToolStripMenuItem, Me.Calculer200500ToolStripMenuItem, Me.AB10ToolStripMenuItem, Me.ToolStripMenuItem69})
        Me.AdditionToolStripMenuItem.Name = "AdditionToolStripMenuItem"
        Me.AdditionToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.AdditionToolStripMenuItem.Text = "Addition"
        '
        'Ajouter1ToolStripMenuItem
        '
        Me.Ajouter1ToolStripMenuItem.Name = "Ajouter1ToolStripMenuItem"
        Me.Ajouter1ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Ajouter1ToolStripMenuItem.Text = "Ajouter 1"
        '
        'Ajouter2ToolStripMenuItem
        '
        Me.Ajouter2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnNombrePairToolStripMenuItem, Me.UnNombreImpairToolStripMenuItem, Me.UnNombreToolStripMenuItem})
        Me.Ajouter2ToolStripMenuItem.Name = "Ajouter2ToolStripMenuItem"
        Me.Ajouter2ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Ajouter2ToolStripMenuItem.Text = "Ajouter 2"
        '
        'UnNombrePairToolStripMenuItem
        '
        Me.UnNombrePairToolStripMenuItem.Name = "UnNombrePairToolStripMenuItem"
        Me.UnNombrePairToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.UnNombrePairToolStripMenuItem.Text = "2 +  un nombre pair"
        '
        'UnNombreImpairToolStripMenuItem
        '
        Me.UnNombreImpairToolStripMenuItem.Name = "UnNombreImpairToolStripMenuItem"
        Me.UnNombreImpairToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.UnNombreImpairToolStripMenuItem.Text = "2 + un nombre impair"
        '
        'UnNombreToolStripMenuItem
        '
        Me.UnNombreToolStripMenuItem.Name = "UnNombreToolStripMenuItem"
        Me.UnNombreToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.UnNombreToolStripMenuItem.Text = "2 + un nombre"
        '
        'Ajouter5ToolStripMenuItem
        '
        Me.Ajouter5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnMultipleDe5ToolStripMenuItem, Me.UnNombreToolStripMenuItem1})
        Me.Ajouter5ToolStripMenuItem.Name = "Ajouter5ToolStripMenuItem"
        Me.Ajouter5ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Ajouter5ToolStripMenuItem.Text = "Ajouter 5"
        '
        'UnMultipleDe5ToolStripMenuItem
        '
        Me.UnMultipleDe5ToolStripMenuItem.Name = "UnMultipleDe5ToolStripMenuItem"
        Me.UnMultipleDe5ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.UnMultipleDe5ToolStripMenuItem.Text = "5 +  un multiple de 5"
        '
        'UnNombreToolStripMenuItem1
        '
        Me.UnNombreToolStripMenuItem1.Name = "UnNombreToolStripMenuItem1"
        Me.UnNombreToolStripMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.UnNombreToolStripMenuItem1.Text = "5 + un nombre"
        '
        'Ajouter10ToolStripMenuItem
        '
        Me.Ajouter10ToolStripMenuItem.Name = "Ajouter10ToolStripMenuItem"
        Me.Ajouter10ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Ajouter10ToolStripMenuItem.Text = "Ajouter 10"
        '
        'Ajouter100ToolStripMenuItem
        '
        Me.Ajouter100ToolStripMenuItem.Name = "Ajouter100ToolStripMenuItem"
        Me.Ajouter100ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Ajouter100ToolStripMenuItem.Text = "Ajouter 100"
        '
        'TablesToolStripMenuItem
        '
        Me.TablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.TablesToolStripMenuItem.Name = "TablesToolStripMenuItem"
        Me.TablesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TablesToolStripMenuItem.Text = "Tables +"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem8.Text = "+ 1"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem9.Text = "+ 2"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem10.Text = "+ 3"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem11.Text = "+ 4"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem12.Text = "+ 5"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem13.Text = "+ 6"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem14.Text = "+ 7"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem15.Text = "+ 8"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem16.Text = "+ 9"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripMenuItem17.Text = "+ 10"
        '
        'CalculerToolStripMenuItem
        '
        Me.CalculerToolStripMenuItem.Name = "CalculerToolStripMenuItem"
        Me.CalculerToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CalculerToolStripMenuItem.Text = "Calculer 20 + 7"
        '
        'Calculer20037ToolStripMenuItem
        '
        Me.Calculer20037ToolStripMenuItem.Name = "Calculer20037ToolStripMenuItem"
        Me.Calculer20037ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Calculer20037ToolStripMenuItem.Text = "Calculer 200 + 37"
        '
        'Calculer2050ToolStripMenuItem
        '
        Me.Calculer2050ToolStripMenuItem.Name = "Calculer2050ToolStripMenuItem"
        Me.Calculer2050ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Calculer2050ToolStripMenuItem.Text = "Calculer 20 + 50"
        '
        'Calculer200500ToolStripMenuItem
        '
        Me.Calculer200500ToolStripMenuItem.Name = "Calculer200500ToolStripMenuItem"
        Me.Calculer200500ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Calculer200500ToolStripMenuItem.Text = "Calculer 200 + 500"
        '
        'AB10ToolStripMenuItem
        '
        Me.AB10ToolStripMenuItem.Name = "AB10ToolStripMenuItem"
        Me.AB10ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AB10ToolStripMenuItem.Text = "a + b < 10"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem69.Text = "9 = 6 + ?"
        '
        'SoustractionToolStripMenuItem
        '
        Me.SoustractionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RetrancherUnToolStripMenuItem, Me.Retrancher2ToolStripMenuItem, Me.Retrancher5ToolStripMenuItem, Me.Retrancher10ToolStripMenuItem, Me.Retrancher100ToolStripMenuItem, Me.ToolStripMenuItem21, Me.ToolStripMenuItem23, Me.ToolStripMenuItem22, Me.ToolStripMenuItem24, Me.Décomposer10Avec5ToolStripMenuItem, Me.Décomposer20Avec10ToolStripMenuItem})
        Me.SoustractionToolStripMenuItem.Name = "SoustractionToolStripMenuItem"
        Me.SoustractionToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SoustractionToolStripMenuItem.Text = "Soustraction"
        '
        'RetrancherUnToolStripMenuItem
        '
        Me.RetrancherUnToolStripMenuItem.Name = "RetrancherUnToolStripMenuItem"
        Me.RetrancherUnToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RetrancherUnToolStripMenuItem.Text = "Retrancher 1"
        '
        'Retrancher2ToolStripMenuItem
        '
        Me.Retrancher2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÀUnNombrePairToolStripMenuItem, Me.ÀUnNombreImpairToolStripMenuItem, Me.ÀUnNombreToolStripMenuItem})
        Me.Retrancher2ToolStripMenuItem.Name = "Retrancher2ToolStripMenuItem"
        Me.Retrancher2ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Retrancher2ToolStripMenuItem.Text = "Retrancher 2"
        '
        'ÀUnNombrePairToolStripMenuItem
        '
        Me.ÀUnNombrePairToolStripMenuItem.Name = "ÀUnNombrePairToolStripMenuItem"
        Me.ÀUnNombrePairToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ÀUnNombrePairToolStripMenuItem.Text = "Un nombre pair - 2"
        '
        'ÀUnNombreImpairToolStripMenuItem
        '
        Me.ÀUnNombreImpairToolStripMenuItem.Name = "ÀUnNombreImpairToolStripMenuItem"
        Me.ÀUnNombreImpairToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ÀUnNombreImpairToolStripMenuItem.Text = "Un nombre impair - 2"
        '
        'ÀUnNombreToolStripMenuItem
        '
        Me.ÀUnNombreToolStripMenuItem.Name = "ÀUnNombreToolStripMenuItem"
        Me.ÀUnNombreToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ÀUnNombreToolStripMenuItem.Text = "Un nombre - 2"
        '
        'Retrancher5ToolStripMenuItem
        '
        Me.Retrancher5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÀUnMultipleDe5ToolStripMenuItem, Me.ÀUnNombreToolStripMenuItem1})
        Me.Retrancher5ToolStripMenuItem.Name = "Retrancher5ToolStripMenuItem"
        Me.Retrancher5ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Retrancher5ToolStripMenuItem.Text = "Retrancher 5"
        '
        'ÀUnMultipleDe5ToolStripMenuItem
        '
        Me.ÀUnMultipleDe5ToolStripMenuItem.Name = "ÀUnMultipleDe5ToolStripMenuItem"
        Me.ÀUnMultipleDe5ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ÀUnMultipleDe5ToolStripMenuItem.Text = "à un multiple de 5"
        '
        'ÀUnNombreToolStripMenuItem1
        '
        Me.ÀUnNombreToolStripMenuItem1.Name = "ÀUnNombreToolStripMenuItem1"
        Me.ÀUnNombreToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.ÀUnNombreToolStripMenuItem1.Text = "à un nombre"
        '
        'Retrancher10ToolStripMenuItem
        '
        Me.Retrancher10ToolStripMenuItem.Name = "Retrancher10ToolStripMenuItem"
        Me.Retrancher10ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Retrancher10ToolStripMenuItem.Text = "Retrancher 10"
        '
        'Retrancher100ToolStripMenuItem
        '
        Me.Retrancher100ToolStripMenuItem.Name = "Retrancher100ToolStripMenuItem"
        Me.Retrancher100ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Retrancher100ToolStripMenuItem.Text = "Retrancher 100"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem21.Text = "27 - 7"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem23.Text = "237 - 37"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem22.Text = "80 - 50"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem24.Text = "800 - 500"
        '
        'Décomposer10Avec5ToolStripMenuItem
        '
        Me.Décomposer10Avec5ToolStripMenuItem.Name = "Décomposer10Avec5ToolStripMenuItem"
        Me.Décomposer10Avec5ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Décomposer10Avec5ToolStripMenuItem.Text = "Décomposer < 10 avec 5"
        '
        'Décomposer20Avec10ToolStripMenuItem
        '
        Me.Décomposer20Avec10ToolStripMenuItem.Name = "Décomposer20Avec10ToolStripMenuItem"
        Me.Décomposer20Avec10ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.Décomposer20Avec10ToolStripMenuItem.Text = "Décomposer < 20 avec 10"
        '
        'ComplementToolStripMenuItem
        '
        Me.ComplementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComplémentsÀ10ToolStripMenuItem1, Me.ComplémentsÀ20ToolStripMenuItem1, Me.ComplémentsÀ100ToolStripMenuItem1, Me.DizaineSupérieureToolStripMenuItem, Me.ToolStripMenuItem19, Me.ToolStripMenuItem42, Me.De50À70IlYAToolStripMenuItem})
        Me.ComplementToolStripMenuItem.Name = "ComplementToolStripMenuItem"
        Me.ComplementToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ComplementToolStripMenuItem.Text = "Compléments"
        '
        'ComplémentsÀ10ToolStripMenuItem1
        '
        Me.ComplémentsÀ10ToolStripMenuItem1.Name = "ComplémentsÀ10ToolStripMenuItem1"
        Me.ComplémentsÀ10ToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ10ToolStripMenuItem1.Text = "Compléments à 10"
        '
        'ComplémentsÀ20ToolStripMenuItem1
        '
        Me.ComplémentsÀ20ToolStripMenuItem1.Name = "ComplémentsÀ20ToolStripMenuItem1"
        Me.ComplémentsÀ20ToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ20ToolStripMenuItem1.Text = "Compléments à 20"
        '
        'ComplémentsÀ100ToolStripMenuItem1
        '
        Me.ComplémentsÀ100ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem47, Me.ToolStripMenuItem68})
        Me.ComplémentsÀ100ToolStripMenuItem1.Name = "ComplémentsÀ100ToolStripMenuItem1"
        Me.ComplémentsÀ100ToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ100ToolStripMenuItem1.Text = "Compléments à 100"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(137, 22)
        Me.ToolStripMenuItem47.Text = "30 + ? = 100"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(137, 22)
        Me.ToolStripMenuItem68.Text = "48 + ? = 100"
        '
        'DizaineSupérieureToolStripMenuItem
        '
        Me.DizaineSupérieureToolStripMenuItem.Name = "DizaineSupérieureToolStripMenuItem"
        Me.DizaineSupérieureToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.DizaineSupérieureToolStripMenuItem.Text = "À la dizaine supérieure"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem19.Text = "20 + ? = 27"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem42.Text = "200 + ? = 237"
        '
        'De50À70IlYAToolStripMenuItem
        '
        Me.De50À70IlYAToolStripMenuItem.Name = "De50À70IlYAToolStripMenuItem"
        Me.De50À70IlYAToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.De50À70IlYAToolStripMenuItem.Text = "De 50 à 70, il y a ..."
        '
        'MultiplicationToolStripMenuItem
        '
        Me.MultiplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Double10ToolStripMenuItem, Me.TableDu2ToolStripMenuItem, Me.TableX5ToolStripMenuItem, Me.MultiplieToolStripMenuItem, Me.MultiplierPar100ToolStripMenuItem})
        Me.MultiplicationToolStripMenuItem.Name = "MultiplicationToolStripMenuItem"
        Me.MultiplicationToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.MultiplicationToolStripMenuItem.Text = "Multiplication"
        '
        'Double10ToolStripMenuItem
        '
        Me.Double10ToolStripMenuItem.Name = "Double10ToolStripMenuItem"
        Me.Double10ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.Double10ToolStripMenuItem.Text = "Double < 10"
        '
        'TableDu2ToolStripMenuItem
        '
        Me.TableDu2ToolStripMenuItem.Name = "TableDu2ToolStripMenuItem"
        Me.TableDu2ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TableDu2ToolStripMenuItem.Text = "Table x 2"
        '
        'TableX5ToolStripMenuItem
        '
        Me.TableX5ToolStripMenuItem.Name = "TableX5ToolStripMenuItem"
        Me.TableX5ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TableX5ToolStripMenuItem.Text = "Table x 5"
        '
        'MultiplieToolStripMenuItem
        '
        Me.MultiplieToolStripMenuItem.Name = "MultiplieToolStripMenuItem"
        Me.MultiplieToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MultiplieToolStripMenuItem.Text = "Multiplier par 10"
        '
        'MultiplierPar100ToolStripMenuItem
        '
        Me.MultiplierPar100ToolStripMenuItem.Name = "MultiplierPar100ToolStripMenuItem"
        Me.MultiplierPar100ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MultiplierPar100ToolStripMenuItem.Text = "Multiplier par 100"
        '
        'DivisionToolStripMenuItem
        '
        Me.DivisionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Moitié10ToolStripMenuItem})
        Me.DivisionToolStripMenuItem.Name = "DivisionToolStripMenuItem"
        Me.DivisionToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DivisionToolStripMenuItem.Text = "Division"
        '
        'Moitié10ToolStripMenuItem
        '
        Me.Moitié10ToolStripMenuItem.Name = "Moitié10ToolStripMenuItem"
        Me.Moitié10ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.Moitié10ToolStripMenuItem.Text = "Moitié < 10"
        '
        'CalculRéfléchiToolStripMenuItem
        '
        Me.CalculRéfléchiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ajouter7À98ToolStripMenuItem, Me.Ajouter5À236ToolStripMenuItem, Me.Enlever7à98ToolStripMenuItem2, Me.Enlever5à236ToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem2, Me.ToolStripMenuItem46, Me.ToolStripMenuItem7, Me.AdditionsSansRetenuesToolStripMenuItem, Me.AddtionsAvecRetenuesToolStripMenuItem, Me.SoustractionSansRetenueToolStripMenuItem, Me.EcartsEntre2Nombres100ToolStripMenuItem, Me.EcartsEntre2Nombres1000ToolStripMenuItem, Me.MariagesDeNombresToolStripMenuItem, Me.Doubles50ToolStripMenuItem, Me.Moitiés100ToolStripMenuItem})
        Me.CalculRéfléchiToolStripMenuItem.Name = "CalculRéfléchiToolStripMenuItem"
        Me.CalculRéfléchiToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CalculRéfléchiToolStripMenuItem.Text = "Calcul réfléchi"
        '
        'Ajouter7À98ToolStripMenuItem
        '
        Me.Ajouter7À98ToolStripMenuItem.Name = "Ajouter7À98ToolStripMenuItem"
        Me.Ajouter7À98ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Ajouter7À98ToolStripMenuItem.Text = "98 + 7"
        '
        'Ajouter5À236ToolStripMenuItem
        '
        Me.Ajouter5À236ToolStripMenuItem.Name = "Ajouter5À236ToolStripMenuItem"
        Me.Ajouter5À236ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Ajouter5À236ToolStripMenuItem.Text = "236 + 5"
        '
        'Enlever7à98ToolStripMenuItem2
        '
        Me.Enlever7à98ToolStripMenuItem2.Name = "Enlever7à98ToolStripMenuItem2"
        Me.Enlever7à98ToolStripMenuItem2.Size = New System.Drawing.Size(235, 22)
        Me.Enlever7à98ToolStripMenuItem2.Text = "98 - 7"
        '
        'Enlever5à236ToolStripMenuItem
        '
        Me.Enlever5à236ToolStripMenuItem.Name = "Enlever5à236ToolStripMenuItem"
        Me.Enlever5à236ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Enlever5à236ToolStripMenuItem.Text = "236 - 5"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem3.Text = "57 + 30"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem4.Text = "57 - 30"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem5.Text = "256 + 20"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem6.Text = "256 - 20"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem2.Text = "354 + 400"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem46.Text = "354 - 200"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(235, 22)
        Me.ToolStripMenuItem7.Text = "54 + 50"
        '
        'AdditionsSansRetenuesToolStripMenuItem
        '
        Me.AdditionsSansRetenuesToolStripMenuItem.Name = "AdditionsSansRetenuesToolStripMenuItem"
        Me.AdditionsSansRetenuesToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AdditionsSansRetenuesToolStripMenuItem.Text = "Additions sans retenue"
        '
        'AddtionsAvecRetenuesToolStripMenuItem
        '
        Me.AddtionsAvecRetenuesToolStripMenuItem.Name = "AddtionsAvecRetenuesToolStripMenuItem"
        Me.AddtionsAvecRetenuesToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AddtionsAvecRetenuesToolStripMenuItem.Text = "Additions avec retenues"
        '
        'SoustractionSansRetenueToolStripMenuItem
        '
        Me.SoustractionSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem70, Me.ToolStripMenuItem71})
        Me.SoustractionSansRetenueToolStripMenuItem.Name = "SoustractionSansRetenueToolStripMenuItem"
        Me.SoustractionSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SoustractionSansRetenueToolStripMenuItem.Text = "Soustractions sans retenue"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem70.Text = "47 - 23"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem71.Text = "54 - 24"
        '
        'EcartsEntre2Nombres100ToolStripMenuItem
        '
        Me.EcartsEntre2Nombres100ToolStripMenuItem.Name = "EcartsEntre2Nombres100ToolStripMenuItem"
        Me.EcartsEntre2Nombres100ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.EcartsEntre2Nombres100ToolStripMenuItem.Text = "Ecarts entre 2 nombres < 100"
        '
        'EcartsEntre2Nombres1000ToolStripMenuItem
        '
        Me.EcartsEntre2Nombres1000ToolStripMenuItem.Name = "EcartsEntre2Nombres1000ToolStripMenuItem"
        Me.EcartsEntre2Nombres1000ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.EcartsEntre2Nombres1000ToolStripMenuItem.Text = "Ecarts entre 2 nombres < 1 000"
        '
        'MariagesDeNombresToolStripMenuItem
        '
        Me.MariagesDeNombresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26})
        Me.MariagesDeNombresToolStripMenuItem.Name = "MariagesDeNombresToolStripMenuItem"
        Me.MariagesDeNombresToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MariagesDeNombresToolStripMenuItem.Text = "Mariages de nombres"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem20.Text = "53 + 17"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem25.Text = "53 + 25 + 17"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem26.Text = "53 + 25 + 15 + 27"
        '
        'Doubles50ToolStripMenuItem
        '
        Me.Doubles50ToolStripMenuItem.Name = "Doubles50ToolStripMenuItem"
        Me.Doubles50ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Doubles50ToolStripMenuItem.Text = "Doubles < 50"
        '
        'Moitiés100ToolStripMenuItem
        '
        Me.Moitiés100ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NombresPairsToolStripMenuItem, Me.NombreEntiersDeDizainesToolStripMenuItem})
        Me.Moitiés100ToolStripMenuItem.Name = "Moitiés100ToolStripMenuItem"
        Me.Moitiés100ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Moitiés100ToolStripMenuItem.Text = "Moitiés < 100"
        '
        'NombresPairsToolStripMenuItem
        '
        Me.NombresPairsToolStripMenuItem.Name = "NombresPairsToolStripMenuItem"
        Me.NombresPairsToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.NombresPairsToolStripMenuItem.Text = "nombres pairs"
        '
        'NombreEntiersDeDizainesToolStripMenuItem
        '
        Me.NombreEntiersDeDizainesToolStripMenuItem.Name = "NombreEntiersDeDizainesToolStripMenuItem"
        Me.NombreEntiersDeDizainesToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.NombreEntiersDeDizainesToolStripMenuItem.Text = "nombre entiers de dizaines"
        '
        'GrilleDesCompétencesToolStripMenuItem
        '
        Me.GrilleDesCompétencesToolStripMenuItem.Name = "GrilleDesCompétencesToolStripMenuItem"
        Me.GrilleDesCompétencesToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GrilleDesCompétencesToolStripMenuItem.Text = "Grille des compétences"
        '
        'Cycle3ToolStripMenuItem
        '
        Me.Cycle3ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculAutomatiséToolStripMenuItem1, Me.CalculRéfléchiToolStripMenuItem1, Me.GrilleDeCompétencesToolStripMenuItem})
        Me.Cycle3ToolStripMenuItem.Name = "Cycle3ToolStripMenuItem"
        Me.Cycle3ToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.Cycle3ToolStripMenuItem.Text = "Cycle 3"
        '
        'CalculAutomatiséToolStripMenuItem1
        '
        Me.CalculAutomatiséToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdditionToolStripMenuItem1, Me.SoustractionToolStripMenuItem1, Me.ComplémentsToolStripMenuItem1, Me.MultiplicationsToolStripMenuItem, Me.DivisionsToolStripMenuItem})
        Me.CalculAutomatiséToolStripMenuItem1.Name = "CalculAutomatiséToolStripMenuItem1"
        Me.CalculAutomatiséToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.CalculAutomatiséToolStripMenuItem1.Text = "Calcul automatisé"
        '
        'AdditionToolStripMenuItem1
        '
        Me.AdditionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TablesToolStripMenuItem3, Me.TablesToolStripMenuItem1, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.AdditionsSansRetenueToolStripMenuItem, Me.AdditionsAvecRetenuesToolStripMenuItem, Me.MultiplesDe25ToolStripMenuItem, Me.MultiplesDe250ToolStripMenuItem, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50})
        Me.AdditionToolStripMenuItem1.Name = "AdditionToolStripMenuItem1"
        Me.AdditionToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.AdditionToolStripMenuItem1.Text = "Addition"
        '
        'TablesToolStripMenuItem1
        '
        Me.TablesToolStripMenuItem1.Name = "TablesToolStripMenuItem1"
        Me.TablesToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.TablesToolStripMenuItem1.Text = "7 + 4 = ?"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem29.Text = "20 + 30"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem30.Text = "200 + 300"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem31.Text = "2 000 + 3 000"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem35.Text = "200 + 70"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem36.Text = "2 000 + 37"
        '
        'AdditionsSansRetenueToolStripMenuItem
        '
        Me.AdditionsSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem39, Me.NToolStripMenuItem, Me.NToolStripMenuItem1, Me.NToolStripMenuItem2})
        Me.AdditionsSansRetenueToolStripMenuItem.Name = "AdditionsSansRetenueToolStripMenuItem"
        Me.AdditionsSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AdditionsSansRetenueToolStripMenuItem.Text = "Additions sans retenue"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripMenuItem39.Text = "8 + n"
        '
        'NToolStripMenuItem
        '
        Me.NToolStripMenuItem.Name = "NToolStripMenuItem"
        Me.NToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem.Text = "80 + n"
        '
        'NToolStripMenuItem1
        '
        Me.NToolStripMenuItem1.Name = "NToolStripMenuItem1"
        Me.NToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem1.Text = "800 + n"
        '
        'NToolStripMenuItem2
        '
        Me.NToolStripMenuItem2.Name = "NToolStripMenuItem2"
        Me.NToolStripMenuItem2.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem2.Text = "8 000 + n"
        '
        'AdditionsAvecRetenuesToolStripMenuItem
        '
        Me.AdditionsAvecRetenuesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NToolStripMenuItem3, Me.NToolStripMenuItem4, Me.NToolStripMenuItem5, Me.NToolStripMenuItem6})
        Me.AdditionsAvecRetenuesToolStripMenuItem.Name = "AdditionsAvecRetenuesToolStripMenuItem"
        Me.AdditionsAvecRetenuesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AdditionsAvecRetenuesToolStripMenuItem.Text = "Additions avec retenues"
        '
        'NToolStripMenuItem3
        '
        Me.NToolStripMenuItem3.Name = "NToolStripMenuItem3"
        Me.NToolStripMenuItem3.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem3.Text = "8 + n"
        '
        'NToolStripMenuItem4
        '
        Me.NToolStripMenuItem4.Name = "NToolStripMenuItem4"
        Me.NToolStripMenuItem4.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem4.Text = "80 + n"
        '
        'NToolStripMenuItem5
        '
        Me.NToolStripMenuItem5.Name = "NToolStripMenuItem5"
        Me.NToolStripMenuItem5.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem5.Text = "800 + n"
        '
        'NToolStripMenuItem6
        '
        Me.NToolStripMenuItem6.Name = "NToolStripMenuItem6"
        Me.NToolStripMenuItem6.Size = New System.Drawing.Size(122, 22)
        Me.NToolStripMenuItem6.Text = "8 000 + n"
        '
        'MultiplesDe25ToolStripMenuItem
        '
        Me.MultiplesDe25ToolStripMenuItem.Name = "MultiplesDe25ToolStripMenuItem"
        Me.MultiplesDe25ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.MultiplesDe25ToolStripMenuItem.Text = "Multiples de 25"
        '
        'MultiplesDe250ToolStripMenuItem
        '
        Me.MultiplesDe250ToolStripMenuItem.Name = "MultiplesDe250ToolStripMenuItem"
        Me.MultiplesDe250ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.MultiplesDe250ToolStripMenuItem.Text = "Multiples de 250"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem44.Text = "45 + 7,2"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem45.Text = "27,4 + 17,5"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem48.Text = "10,5 = 10 + ?"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem49.Text = "18,2 + ? = 19"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem50.Text = "2,5 + 2,5 = ?"
        '
        'SoustractionToolStripMenuItem1
        '
        Me.SoustractionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Retrancher10ToolStripMenuItem1, Me.Retrancher100ToolStripMenuItem1, Me.Retrancher1000ToolStripMenuItem, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.SoustractionsSansRetenueToolStripMenuItem, Me.SoustractionsAvecRetenuesToolStripMenuItem})
        Me.SoustractionToolStripMenuItem1.Name = "SoustractionToolStripMenuItem1"
        Me.SoustractionToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.SoustractionToolStripMenuItem1.Text = "Soustraction"
        '
        'Retrancher10ToolStripMenuItem1
        '
        Me.Retrancher10ToolStripMenuItem1.Name = "Retrancher10ToolStripMenuItem1"
        Me.Retrancher10ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.Retrancher10ToolStripMenuItem1.Text = "30 - 20"
        '
        'Retrancher100ToolStripMenuItem1
        '
        Me.Retrancher100ToolStripMenuItem1.Name = "Retrancher100ToolStripMenuItem1"
        Me.Retrancher100ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.Retrancher100ToolStripMenuItem1.Text = "300 - 200"
        '
        'Retrancher1000ToolStripMenuItem
        '
        Me.Retrancher1000ToolStripMenuItem.Name = "Retrancher1000ToolStripMenuItem"
        Me.Retrancher1000ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.Retrancher1000ToolStripMenuItem.Text = "3 000 - 2 000"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem37.Text = "270 - 70"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem38.Text = "2 037 - 37"
        '
        'SoustractionsSansRetenueToolStripMenuItem
        '
        Me.SoustractionsSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NToolStripMenuItem7, Me.NToolStripMenuItem8, Me.NToolStripMenuItem9, Me.NToolStripMenuItem10})
        Me.SoustractionsSansRetenueToolStripMenuItem.Name = "SoustractionsSansRetenueToolStripMenuItem"
        Me.SoustractionsSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SoustractionsSansRetenueToolStripMenuItem.Text = "Soustractions sans retenue"
        '
        'NToolStripMenuItem7
        '
        Me.NToolStripMenuItem7.Name = "NToolStripMenuItem7"
        Me.NToolStripMenuItem7.Size = New System.Drawing.Size(119, 22)
        Me.NToolStripMenuItem7.Text = "n - 9"
        '
        'NToolStripMenuItem8
        '
        Me.NToolStripMenuItem8.Name = "NToolStripMenuItem8"
        Me.NToolStripMenuItem8.Size = New System.Drawing.Size(119, 22)
        Me.NToolStripMenuItem8.Text = "n - 90"
        '
        'NToolStripMenuItem9
        '
        Me.NToolStripMenuItem9.Name = "NToolStripMenuItem9"
        Me.NToolStripMenuItem9.Size = New System.Drawing.Size(119, 22)
        Me.NToolStripMenuItem9.Text = "n - 900"
        '
        'NToolStripMenuItem10
        '
        Me.NToolStripMenuItem10.Name = "NToolStripMenuItem10"
        Me.NToolStripMenuItem10.Size = New System.Drawing.Size(119, 22)
        Me.NToolStripMenuItem10.Text = "n - 9 000"
        '
        'SoustractionsAvecRetenuesToolStripMenuItem
        '
        Me.SoustractionsAvecRetenuesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.N7ToolStripMenuItem, Me.N70ToolStripMenuItem, Me.N700ToolStripMenuItem, Me.N7000ToolStripMenuItem})
        Me.SoustractionsAvecRetenuesToolStripMenuItem.Name = "SoustractionsAvecRetenuesToolStripMenuItem"
        Me.SoustractionsAvecRetenuesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SoustractionsAvecRetenuesToolStripMenuItem.Text = "Soustractions avec retenues"
        '
        'N7ToolStripMenuItem
        '
        Me.N7ToolStripMenuItem.Name = "N7ToolStripMenuItem"
        Me.N7ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.N7ToolStripMenuItem.Text = "n - 7"
        '
        'N70ToolStripMenuItem
        '
        Me.N70ToolStripMenuItem.Name = "N70ToolStripMenuItem"
        Me.N70ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.N70ToolStripMenuItem.Text = "n - 70"
        '
        'N700ToolStripMenuItem
        '
        Me.N700ToolStripMenuItem.Name = "N700ToolStripMenuItem"
        Me.N700ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.N700ToolStripMenuItem.Text = "n - 700"
        '
        'N7000ToolStripMenuItem
        '
        Me.N7000ToolStripMenuItem.Name = "N7000ToolStripMenuItem"
        Me.N7000ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.N7000ToolStripMenuItem.Text = "n - 7 000"
        '
        'ComplémentsToolStripMenuItem1
        '
        Me.ComplémentsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem18, Me.ToolStripMenuItem72, Me.ToolStripMenuItem73, Me.À270ToolStripMenuItem1, Me.À2037ToolStripMenuItem1, Me.ToolStripMenuItem43, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41})
        Me.ComplémentsToolStripMenuItem1.Name = "ComplémentsToolStripMenuItem1"
        Me.ComplémentsToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ComplémentsToolStripMenuItem1.Text = "Compléments"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem33.Text = "7 + ? = 11"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem18.Text = "20 + ? = 60"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem72.Text = "200 + ? = 600"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem73.Text = "2 000 + ? = 6 000"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem43.Text = "16 + ? = 20"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem40.Text = "30 + ? = 100"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem41.Text = "1 360 + ? = 1 400"
        '
        'À270ToolStripMenuItem1
        '
        Me.À270ToolStripMenuItem1.Name = "À270ToolStripMenuItem1"
        Me.À270ToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.À270ToolStripMenuItem1.Text = "200 à 270"
        '
        'À2037ToolStripMenuItem1
        '
        Me.À2037ToolStripMenuItem1.Name = "À2037ToolStripMenuItem1"
        Me.À2037ToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.À2037ToolStripMenuItem1.Text = "2 000 à 2 037"
        '
        'MultiplicationsToolStripMenuItem
        '
        Me.MultiplicationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TablesToolStripMenuItem2, Me.X8ToolStripMenuItem, Me.nx10ToolStripMenuItem, Me.nx100ToolStripMenuItem, Me.nx1000ToolStripMenuItem, Me.X4ToolStripMenuItem, Me.X8ToolStripMenuItem1, Me.X30ToolStripMenuItem, Me.X10ToolStripMenuItem, Me.X100ToolStripMenuItem, Me.X1000ToolStripMenuItem, Me.X1ToolStripMenuItem})
        Me.MultiplicationsToolStripMenuItem.Name = "MultiplicationsToolStripMenuItem"
        Me.MultiplicationsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MultiplicationsToolStripMenuItem.Text = "Multiplications"
        '
        'TablesToolStripMenuItem2
        '
        Me.TablesToolStripMenuItem2.Name = "TablesToolStripMenuItem2"
        Me.TablesToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.TablesToolStripMenuItem2.Text = "Tables x"
        '
        'X8ToolStripMenuItem
        '
        Me.X8ToolStripMenuItem.Name = "X8ToolStripMenuItem"
        Me.X8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X8ToolStripMenuItem.Text = "50 = ? x 8"
        '
        'nx10ToolStripMenuItem
        '
        Me.nx10ToolStripMenuItem.Name = "nx10ToolStripMenuItem"
        Me.nx10ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.nx10ToolStripMenuItem.Text = "n x 10"
        '
        'nx100ToolStripMenuItem
        '
        Me.nx100ToolStripMenuItem.Name = "nx100ToolStripMenuItem"
        Me.nx100ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.nx100ToolStripMenuItem.Text = "n x 100"
        '
        'nx1000ToolStripMenuItem
        '
        Me.nx1000ToolStripMenuItem.Name = "nx1000ToolStripMenuItem"
        Me.nx1000ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.nx1000ToolStripMenuItem.Text = "n x 1 000"
        '
        'X4ToolStripMenuItem
        '
        Me.X4ToolStripMenuItem.Name = "X4ToolStripMenuItem"
        Me.X4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X4ToolStripMenuItem.Text = "30 x 4"
        '
        'X8ToolStripMenuItem1
        '
        Me.X8ToolStripMenuItem1.Name = "X8ToolStripMenuItem1"
        Me.X8ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.X8ToolStripMenuItem1.Text = "400 x 8"
        '
        'X30ToolStripMenuItem
        '
        Me.X30ToolStripMenuItem.Name = "X30ToolStripMenuItem"
        Me.X30ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X30ToolStripMenuItem.Text = "20 x 30"
        '
        'X10ToolStripMenuItem
        '
        Me.X10ToolStripMenuItem.Name = "X10ToolStripMenuItem"
        Me.X10ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X10ToolStripMenuItem.Text = "3,7 x 10"
        '
        'X100ToolStripMenuItem
        '
        Me.X100ToolStripMenuItem.Name = "X100ToolStripMenuItem"
        Me.X100ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X100ToolStripMenuItem.Text = "3,7 x 100"
        '
        'X1000ToolStripMenuItem
        '
        Me.X1000ToolStripMenuItem.Name = "X1000ToolStripMenuItem"
        Me.X1000ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X1000ToolStripMenuItem.Text = "3,7 x 1 000"
        '
        'X1ToolStripMenuItem
        '
        Me.X1ToolStripMenuItem.Name = "X1ToolStripMenuItem"
        Me.X1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.X1ToolStripMenuItem.Text = "2.5 x ? = 10"
        '
        'DivisionsToolStripMenuItem
        '
        Me.DivisionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.NbresRepèresToolStripMenuItem, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61})
        Me.DivisionsToolStripMenuItem.Name = "DivisionsToolStripMenuItem"
        Me.DivisionsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DivisionsToolStripMenuItem.Text = "Divisions"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem51.Text = "n ÷ 10"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem52.Text = "n ÷ 100"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem53.Text = "n ÷ 1 000"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem54.Text = "120 ÷ 4"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem55.Text = "120 ÷ 30"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem56.Text = "3 200 ÷ 8"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem57.Text = "3 200 ÷ 400"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem58.Text = "600 ÷ 20"
        '
        'NbresRepèresToolStripMenuItem
        '
        Me.NbresRepèresToolStripMenuItem.Name = "NbresRepèresToolStripMenuItem"
        Me.NbresRepèresToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NbresRepèresToolStripMenuItem.Text = "Nbres repères"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem59.Text = "3,7 ÷ 10"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem60.Text = "3.7 ÷ 100"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem61.Text = "3.7 ÷ 1 000"
        '
        'CalculRéfléchiToolStripMenuItem1
        '
        Me.CalculRéfléchiToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.MariagesDeNombresToolStripMenuItem1, Me.SommeDentiersÀ2ChiffresToolStripMenuItem, Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem, Me.SommeDeDécimauxToolStripMenuItem, Me.DifférenceDeDécimauxToolStripMenuItem, Me.ToolStripMenuItem67, Me.Double100ToolStripMenuItem, Me.Moitié100ToolStripMenuItem1, Me.QuadrupleToolStripMenuItem, Me.QuartToolStripMenuItem, Me.MultiplierPar5ToolStripMenuItem, Me.MultiplierPar20ToolStripMenuItem, Me.MultiplierPar50ToolStripMenuItem, Me.DiviserPar5ToolStripMenuItem, Me.DiviserPar20ToolStripMenuItem, Me.DiviserPar50ToolStripMenuItem, Me.MultiplierPar1112ToolStripMenuItem})
        Me.CalculRéfléchiToolStripMenuItem1.Name = "CalculRéfléchiToolStripMenuItem1"
        Me.CalculRéfléchiToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.CalculRéfléchiToolStripMenuItem1.Text = "Calcul réfléchi"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem62.Text = "123 - 56"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem63.Text = "452 + 149"
        '
        'MariagesDeNombresToolStripMenuItem1
        '
        Me.MariagesDeNombresToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66})
        Me.MariagesDeNombresToolStripMenuItem1.Name = "MariagesDeNombresToolStripMenuItem1"
        Me.MariagesDeNombresToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.MariagesDeNombresToolStripMenuItem1.Text = "Mariages de nombres"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem64.Text = "153 + 37"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem65.Text = "153 + 34 + 37"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem66.Text = "122 + 88 + 17 + 383"
        '
        'SommeDentiersÀ2ChiffresToolStripMenuItem
        '
        Me.SommeDentiersÀ2ChiffresToolStripMenuItem.Name = "SommeDentiersÀ2ChiffresToolStripMenuItem"
        Me.SommeDentiersÀ2ChiffresToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SommeDentiersÀ2ChiffresToolStripMenuItem.Text = "Somme d'entiers à 2 chiffres"
        '
        'DifférenceDentiersÀ2ChiffresToolStripMenuItem
        '
        Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem.Name = "DifférenceDentiersÀ2ChiffresToolStripMenuItem"
        Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem.Text = "Différence d'entiers à 2 chiffres"
        '
        'SommeDeDécimauxToolStripMenuItem
        '
        Me.SommeDeDécimauxToolStripMenuItem.Name = "SommeDeDécimauxToolStripMenuItem"
        Me.SommeDeDécimauxToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SommeDeDécimauxToolStripMenuItem.Text = "Somme de décimaux"
        '
        'DifférenceDeDécimauxToolStripMenuItem
        '
        Me.DifférenceDeDécimauxToolStripMenuItem.Name = "DifférenceDeDécimauxToolStripMenuItem"
        Me.DifférenceDeDécimauxToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DifférenceDeDécimauxToolStripMenuItem.Text = "Différence de décimaux"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripMenuItem67.Text = "7,12 + ? = 8"
        '
        'Double100ToolStripMenuItem
        '
        Me.Double100ToolStripMenuItem.Name = "Double100ToolStripMenuItem"
        Me.Double100ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Double100ToolStripMenuItem.Text = "Double"
        '
        'Moitié100ToolStripMenuItem1
        '
        Me.Moitié100ToolStripMenuItem1.Name = "Moitié100ToolStripMenuItem1"
        Me.Moitié100ToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.Moitié100ToolStripMenuItem1.Text = "Moitié"
        '
        'QuadrupleToolStripMenuItem
        '
        Me.QuadrupleToolStripMenuItem.Name = "QuadrupleToolStripMenuItem"
        Me.QuadrupleToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.QuadrupleToolStripMenuItem.Text = "Quadruple"
        '
        'QuartToolStripMenuItem
        '
        Me.QuartToolStripMenuItem.Name = "QuartToolStripMenuItem"
        Me.QuartToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.QuartToolStripMenuItem.Text = "Quart"
        '
        'MultiplierPar5ToolStripMenuItem
        '
        Me.MultiplierPar5ToolStripMenuItem.Name = "MultiplierPar5ToolStripMenuItem"
        Me.MultiplierPar5ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MultiplierPar5ToolStripMenuItem.Text = "Multiplier par 5"
        '
        'MultiplierPar20ToolStripMenuItem
        '
        Me.MultiplierPar20ToolStripMenuItem.Name = "MultiplierPar20ToolStripMenuItem"
        Me.MultiplierPar20ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MultiplierPar20ToolStripMenuItem.Text = "Multiplier par 20"
        '
        'MultiplierPar50ToolStripMenuItem
        '
        Me.MultiplierPar50ToolStripMenuItem.Name = "MultiplierPar50ToolStripMenuItem"
        Me.MultiplierPar50ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MultiplierPar50ToolStripMenuItem.Text = "Multiplier par 50"
        '
        'DiviserPar5ToolStripMenuItem
        '
        Me.DiviserPar5ToolStripMenuItem.Name = "DiviserPar5ToolStripMenuItem"
        Me.DiviserPar5ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DiviserPar5ToolStripMenuItem.Text = "Diviser par 5"
        '
        'DiviserPar20ToolStripMenuItem
        '
        Me.DiviserPar20ToolStripMenuItem.Name = "DiviserPar20ToolStripMenuItem"
        Me.DiviserPar20ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DiviserPar20ToolStripMenuItem.Text = "Diviser par 20"
        '
        'DiviserPar50ToolStripMenuItem
        '
        Me.DiviserPar50ToolStripMenuItem.Name = "DiviserPar50ToolStripMenuItem"
        Me.DiviserPar50ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DiviserPar50ToolStripMenuItem.Text = "Diviser par 50"
        '
        'MultiplierPar1112ToolStripMenuItem
        '
        Me.MultiplierPar1112ToolStripMenuItem.Name = "MultiplierPar1112ToolStripMenuItem"
        Me.MultiplierPar1112ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MultiplierPar1112ToolStripMenuItem.Text = "Multiplier par 11, 12, 9, 19"
        '
        'GrilleDeCompétencesToolStripMenuItem
        '
        Me.GrilleDeCompétencesToolStripMenuItem.Name = "GrilleDeCompétencesToolStripMenuItem"
        Me.GrilleDeCompétencesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.GrilleDeCompétencesToolStripMenuItem.Text = "Grille de compétences"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AProposToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5)
        Me.Label1.Size = New System.Drawing.Size(245, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "1"
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(5)
        Me.Label2.Size = New System.Drawing.Size(245, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 84)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(5)
        Me.Label3.Size = New System.Drawing.Size(245, 33)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "3"
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 124)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(5)
        Me.Label4.Size = New System.Drawing.Size(245, 33)
        Me.Label4.TabIndex = 3
        Me.Label4.Tag = "4"
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 164)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(5)
        Me.Label5.Size = New System.Drawing.Size(245, 33)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = "5"
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 204)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(5)
        Me.Label6.Size = New System.Drawing.Size(245, 33)
        Me.Label6.TabIndex = 5
        Me.Label6.Tag = "6"
        Me.Label6.Text = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 244)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(5)
        Me.Label7.Size = New System.Drawing.Size(245, 33)
        Me.Label7.TabIndex = 6
        Me.Label7.Tag = "7"
        Me.Label7.Text = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 284)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(5)
        Me.Label8.Size = New System.Drawing.Size(245, 33)
        Me.Label8.TabIndex = 7
        Me.Label8.Tag = "8"
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 324)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(5)
        Me.Label9.Size = New System.Drawing.Size(245, 33)
        Me.Label9.TabIndex = 8
        Me.Label9.Tag = "9"
        Me.Label9.Text = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 364)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(5)
        Me.Label10.Size = New System.Drawing.Size(245, 42)
        Me.Label10.TabIndex = 9
        Me.Label10.Tag = "10"
        Me.Label10.Text = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.02641!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.9736!))
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox10, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox9, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox8, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtendedTextbox1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 33)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(396, 410)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'PanelTitreMenu
        '
        Me.PanelTitreMenu.Controls.Add(Me.LabelMenuClique)
        Me.PanelTitreMenu.Location = New System.Drawing.Point(427, 214)
        Me.PanelTitreMenu.Name = "PanelTitreMenu"
        Me.PanelTitreMenu.Size = New System.Drawing.Size(225, 29)
        Me.PanelTitreMenu.TabIndex = 31
        '
        'LabelMenuClique
        '
        Me.LabelMenuClique.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelMenuClique.Location = New System.Drawing.Point(0, 0)
        Me.LabelMenuClique.Name = "LabelMenuClique"
        Me.LabelMenuClique.Size = New System.Drawing.Size(225, 29)
        Me.LabelMenuClique.TabIndex = 16
        Me.LabelMenuClique.Text = "LabelMenuClique"
        Me.LabelMenuClique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonGenerer
        '
        Me.ButtonGenerer.Location = New System.Drawing.Point(427, 246)
        Me.ButtonGenerer.Name = "ButtonGenerer"
        Me.ButtonGenerer.Size = New System.Drawing.Size(225, 27)
        Me.ButtonGenerer.TabIndex = 30
        Me.ButtonGenerer.Text = "Recréer un exercice du même type"
        Me.ButtonGenerer.UseVisualStyleBackColor = True
        Me.ButtonGenerer.Visible = False
        '
        'PanelArdoise
        '
        Me.PanelArdoise.Controls.Add(Me.LabelArdoise)
        Me.PanelArdoise.Location = New System.Drawing.Point(427, 33)
        Me.PanelArdoise.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelArdoise.Name = "PanelArdoise"
        Me.PanelArdoise.Size = New System.Drawing.Size(225, 170)
        Me.PanelArdoise.TabIndex = 29
        '
        'LabelArdoise
        '
        Me.LabelArdoise.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelArdoise.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArdoise.ForeColor = System.Drawing.Color.White
        Me.LabelArdoise.Image = My.Resources.Resources.ardoise
        Me.LabelArdoise.Location = New System.Drawing.Point(0, 0)
        Me.LabelArdoise.Name = "LabelArdoise"
        Me.LabelArdoise.Padding = New System.Windows.Forms.Padding(15, 20, 15, 20)
        Me.LabelArdoise.Size = New System.Drawing.Size(225, 170)
        Me.LabelArdoise.TabIndex = 14
        Me.LabelArdoise.Text = "HFGGFHFGH HF GH FH F HG FHFHFGH GF GFHH GFH FHFH HG GFH GFH GH FGHGF HFGHFHFHFG HG" & _
    " FG HGFGHFGHFGH GH FG HG F"
        '
        'GroupBoxTailleNbres
        '
        Me.GroupBoxTailleNbres.Controls.Add(Me.LabelTailleMin)
        Me.GroupBoxTailleNbres.Controls.Add(Me.ExtendedTextboxMax)
        Me.GroupBoxTailleNbres.Controls.Add(Me.ExtendedTextboxMin)
        Me.GroupBoxTailleNbres.Controls.Add(Me.LabelTailleMax)
        Me.GroupBoxTailleNbres.Location = New System.Drawing.Point(427, 282)
        Me.GroupBoxTailleNbres.Name = "GroupBoxTailleNbres"
        Me.GroupBoxTailleNbres.Size = New System.Drawing.Size(225, 77)
        Me.GroupBoxTailleNbres.TabIndex = 28
        Me.GroupBoxTailleNbres.TabStop = False
        Me.GroupBoxTailleNbres.Text = "Réglage des bornes :"
        '
        'LabelTailleMin
        '
        Me.LabelTailleMin.AutoSize = True
        Me.LabelTailleMin.Location = New System.Drawing.Point(6, 48)
        Me.LabelTailleMin.Name = "LabelTailleMin"
        Me.LabelTailleMin.Size = New System.Drawing.Size(144, 13)
        Me.LabelTailleMin.TabIndex = 10
        Me.LabelTailleMin.Text = "Taille minimale des nombres :"
        '
        'LabelTailleMax
        '
        Me.LabelTailleMax.AutoSize = True
        Me.LabelTailleMax.Location = New System.Drawing.Point(6, 22)
        Me.LabelTailleMax.Name = "LabelTailleMax"
        Me.LabelTailleMax.Size = New System.Drawing.Size(147, 13)
        Me.LabelTailleMax.TabIndex = 8
        Me.LabelTailleMax.Text = "Taille maximale des nombres :"
        '
        'CheckBoxMixTables
        '
        Me.CheckBoxMixTables.AutoSize = True
        Me.CheckBoxMixTables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxMixTables.Location = New System.Drawing.Point(427, 375)
        Me.CheckBoxMixTables.Name = "CheckBoxMixTables"
        Me.CheckBoxMixTables.Size = New System.Drawing.Size(70, 17)
        Me.CheckBoxMixTables.TabIndex = 27
        Me.CheckBoxMixTables.Text = "Mélanger"
        Me.CheckBoxMixTables.UseVisualStyleBackColor = True
        '
        'LabelScore
        '
        Me.LabelScore.AutoSize = True
        Me.LabelScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScore.Location = New System.Drawing.Point(521, 408)
        Me.LabelScore.Name = "LabelScore"
        Me.LabelScore.Size = New System.Drawing.Size(85, 18)
        Me.LabelScore.TabIndex = 26
        Me.LabelScore.Text = "Score en %"
        '
        'ButtonVerifier
        '
        Me.ButtonVerifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVerifier.Location = New System.Drawing.Point(427, 399)
        Me.ButtonVerifier.Name = "ButtonVerifier"
        Me.ButtonVerifier.Size = New System.Drawing.Size(88, 36)
        Me.ButtonVerifier.TabIndex = 25
        Me.ButtonVerifier.Text = "Vérifier"
        Me.ButtonVerifier.UseVisualStyleBackColor = True
        '
        'TablesToolStripMenuItem3
        '
        Me.TablesToolStripMenuItem3.Name = "TablesToolStripMenuItem3"
        Me.TablesToolStripMenuItem3.Size = New System.Drawing.Size(200, 22)
        Me.TablesToolStripMenuItem3.Text = "Tables +"
        '
        'ExtendedTextboxMax
        '
        Me.ExtendedTextboxMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextboxMax.DecimalPoint = False
        Me.ExtendedTextboxMax.HighlightText = True
        Me.ExtendedTextboxMax.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextboxMax.Location = New System.Drawing.Point(156, 19)
        Me.ExtendedTextboxMax.MaxLength = 7
        Me.ExtendedTextboxMax.MinusSign = False
        Me.ExtendedTextboxMax.Name = "ExtendedTextboxMax"
        Me.ExtendedTextboxMax.Size = New System.Drawing.Size(63, 20)
        Me.ExtendedTextboxMax.TabIndex = 12
        Me.ExtendedTextboxMax.Text = "20"
        Me.ExtendedTextboxMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExtendedTextboxMax.ThousandsSeparator = False
        Me.ExtendedTextboxMax.TrimSpaces = True
        '
        'ExtendedTextboxMin
        '
        Me.ExtendedTextboxMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextboxMin.DecimalPoint = False
        Me.ExtendedTextboxMin.HighlightText = True
        Me.ExtendedTextboxMin.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextboxMin.Location = New System.Drawing.Point(156, 45)
        Me.ExtendedTextboxMin.MaxLength = 6
        Me.ExtendedTextboxMin.MinusSign = False
        Me.ExtendedTextboxMin.Name = "ExtendedTextboxMin"
        Me.ExtendedTextboxMin.Size = New System.Drawing.Size(63, 20)
        Me.ExtendedTextboxMin.TabIndex = 13
        Me.ExtendedTextboxMin.Text = "0"
        Me.ExtendedTextboxMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExtendedTextboxMin.ThousandsSeparator = False
        Me.ExtendedTextboxMin.TrimSpaces = True
        '
        'ExtendedTextbox10
        '
        Me.ExtendedTextbox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox10.DecimalPoint = True
        Me.ExtendedTextbox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox10.HighlightText = True
        Me.ExtendedTextbox10.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox10.Location = New System.Drawing.Point(256, 364)
        Me.ExtendedTextbox10.MaxLength = 32
        Me.ExtendedTextbox10.MinusSign = False
        Me.ExtendedTextbox10.Multiline = True
        Me.ExtendedTextbox10.Name = "ExtendedTextbox10"
        Me.ExtendedTextbox10.Size = New System.Drawing.Size(136, 42)
        Me.ExtendedTextbox10.TabIndex = 19
        Me.ExtendedTextbox10.Tag = "10"
        Me.ExtendedTextbox10.Text = "999 999 999"
        Me.ExtendedTextbox10.ThousandsSeparator = True
        Me.ExtendedTextbox10.TrimSpaces = True
        '
        'ExtendedTextbox9
        '
        Me.ExtendedTextbox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox9.DecimalPoint = True
        Me.ExtendedTextbox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox9.HighlightText = True
        Me.ExtendedTextbox9.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox9.Location = New System.Drawing.Point(256, 324)
        Me.ExtendedTextbox9.MaxLength = 32
        Me.ExtendedTextbox9.MinusSign = False
        Me.ExtendedTextbox9.Multiline = True
        Me.ExtendedTextbox9.Name = "ExtendedTextbox9"
        Me.ExtendedTextbox9.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox9.TabIndex = 18
        Me.ExtendedTextbox9.Tag = "9"
        Me.ExtendedTextbox9.ThousandsSeparator = True
        Me.ExtendedTextbox9.TrimSpaces = True
        '
        'ExtendedTextbox8
        '
        Me.ExtendedTextbox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox8.DecimalPoint = True
        Me.ExtendedTextbox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox8.HighlightText = True
        Me.ExtendedTextbox8.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox8.Location = New System.Drawing.Point(256, 284)
        Me.ExtendedTextbox8.MaxLength = 32
        Me.ExtendedTextbox8.MinusSign = False
        Me.ExtendedTextbox8.Multiline = True
        Me.ExtendedTextbox8.Name = "ExtendedTextbox8"
        Me.ExtendedTextbox8.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox8.TabIndex = 17
        Me.ExtendedTextbox8.Tag = "8"
        Me.ExtendedTextbox8.ThousandsSeparator = True
        Me.ExtendedTextbox8.TrimSpaces = True
        '
        'ExtendedTextbox7
        '
        Me.ExtendedTextbox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox7.DecimalPoint = True
        Me.ExtendedTextbox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox7.HighlightText = True
        Me.ExtendedTextbox7.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox7.Location = New System.Drawing.Point(256, 244)
        Me.ExtendedTextbox7.MaxLength = 32
        Me.ExtendedTextbox7.MinusSign = False
        Me.ExtendedTextbox7.Multiline = True
        Me.ExtendedTextbox7.Name = "ExtendedTextbox7"
        Me.ExtendedTextbox7.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox7.TabIndex = 16
        Me.ExtendedTextbox7.Tag = "7"
        Me.ExtendedTextbox7.ThousandsSeparator = True
        Me.ExtendedTextbox7.TrimSpaces = True
        '
        'ExtendedTextbox6
        '
        Me.ExtendedTextbox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox6.DecimalPoint = True
        Me.ExtendedTextbox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox6.HighlightText = True
        Me.ExtendedTextbox6.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox6.Location = New System.Drawing.Point(256, 204)
        Me.ExtendedTextbox6.MaxLength = 32
        Me.ExtendedTextbox6.MinusSign = False
        Me.ExtendedTextbox6.Multiline = True
        Me.ExtendedTextbox6.Name = "ExtendedTextbox6"
        Me.ExtendedTextbox6.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox6.TabIndex = 15
        Me.ExtendedTextbox6.Tag = "6"
        Me.ExtendedTextbox6.ThousandsSeparator = True
        Me.ExtendedTextbox6.TrimSpaces = True
        '
        'ExtendedTextbox5
        '
        Me.ExtendedTextbox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox5.DecimalPoint = True
        Me.ExtendedTextbox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox5.HighlightText = True
        Me.ExtendedTextbox5.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox5.Location = New System.Drawing.Point(256, 164)
        Me.ExtendedTextbox5.MaxLength = 32
        Me.ExtendedTextbox5.MinusSign = False
        Me.ExtendedTextbox5.Multiline = True
        Me.ExtendedTextbox5.Name = "ExtendedTextbox5"
        Me.ExtendedTextbox5.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox5.TabIndex = 14
        Me.ExtendedTextbox5.Tag = "5"
        Me.ExtendedTextbox5.ThousandsSeparator = True
        Me.ExtendedTextbox5.TrimSpaces = True
        '
        'ExtendedTextbox4
        '
        Me.ExtendedTextbox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox4.DecimalPoint = True
        Me.ExtendedTextbox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox4.HighlightText = True
        Me.ExtendedTextbox4.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox4.Location = New System.Drawing.Point(256, 124)
        Me.ExtendedTextbox4.MaxLength = 32
        Me.ExtendedTextbox4.MinusSign = False
        Me.ExtendedTextbox4.Multiline = True
        Me.ExtendedTextbox4.Name = "ExtendedTextbox4"
        Me.ExtendedTextbox4.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox4.TabIndex = 13
        Me.ExtendedTextbox4.Tag = "4"
        Me.ExtendedTextbox4.ThousandsSeparator = True
        Me.ExtendedTextbox4.TrimSpaces = True
        '
        'ExtendedTextbox3
        '
        Me.ExtendedTextbox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox3.DecimalPoint = True
        Me.ExtendedTextbox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox3.HighlightText = True
        Me.ExtendedTextbox3.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox3.Location = New System.Drawing.Point(256, 84)
        Me.ExtendedTextbox3.MaxLength = 32
        Me.ExtendedTextbox3.MinusSign = False
        Me.ExtendedTextbox3.Multiline = True
        Me.ExtendedTextbox3.Name = "ExtendedTextbox3"
        Me.ExtendedTextbox3.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox3.TabIndex = 12
        Me.ExtendedTextbox3.Tag = "3"
        Me.ExtendedTextbox3.ThousandsSeparator = True
        Me.ExtendedTextbox3.TrimSpaces = True
        '
        'ExtendedTextbox2
        '
        Me.ExtendedTextbox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox2.DecimalPoint = True
        Me.ExtendedTextbox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox2.HighlightText = True
        Me.ExtendedTextbox2.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox2.Location = New System.Drawing.Point(256, 44)
        Me.ExtendedTextbox2.MaxLength = 32
        Me.ExtendedTextbox2.MinusSign = False
        Me.ExtendedTextbox2.Multiline = True
        Me.ExtendedTextbox2.Name = "ExtendedTextbox2"
        Me.ExtendedTextbox2.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox2.TabIndex = 11
        Me.ExtendedTextbox2.Tag = "2"
        Me.ExtendedTextbox2.ThousandsSeparator = True
        Me.ExtendedTextbox2.TrimSpaces = True
        '
        'ExtendedTextbox1
        '
        Me.ExtendedTextbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExtendedTextbox1.DecimalPoint = True
        Me.ExtendedTextbox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtendedTextbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendedTextbox1.HighlightText = True
        Me.ExtendedTextbox1.KeyStrokes = CalculMental.ExtendedTextbox.KeystrokeOption.NumbersOnly
        Me.ExtendedTextbox1.Location = New System.Drawing.Point(256, 4)
        Me.ExtendedTextbox1.MaxLength = 32
        Me.ExtendedTextbox1.MinusSign = False
        Me.ExtendedTextbox1.Multiline = True
        Me.ExtendedTextbox1.Name = "ExtendedTextbox1"
        Me.ExtendedTextbox1.Size = New System.Drawing.Size(136, 33)
        Me.ExtendedTextbox1.TabIndex = 10
        Me.ExtendedTextbox1.Tag = "1"
        Me.ExtendedTextbox1.ThousandsSeparator = True
        Me.ExtendedTextbox1.TrimSpaces = True
        '
        'Frm_Main
        '
        Me.AcceptButton = Me.ButtonVerifier
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GreenYellow
        Me.ClientSize = New System.Drawing.Size(670, 454)
        Me.Controls.Add(Me.PanelTitreMenu)
        Me.Controls.Add(Me.ButtonGenerer)
        Me.Controls.Add(Me.PanelArdoise)
        Me.Controls.Add(Me.GroupBoxTailleNbres)
        Me.Controls.Add(Me.CheckBoxMixTables)
        Me.Controls.Add(Me.LabelScore)
        Me.Controls.Add(Me.ButtonVerifier)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Frm_Main"
        Me.Text = "Calcul mental"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.PanelTitreMenu.ResumeLayout(False)
        Me.PanelArdoise.ResumeLayout(False)
        Me.GroupBoxTailleNbres.ResumeLayout(False)
        Me.GroupBoxTailleNbres.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
