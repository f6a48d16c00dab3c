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
        Me.C2ca04aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04hToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04iToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca04jToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer20037ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer2050ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculer200500ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AB10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca06dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.C2ca05cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca05dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca06eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca06fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Décomposer10Avec5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Décomposer20Avec10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsÀ100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca09cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca09dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DizaineSupérieureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca09fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2ca09gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Enlever7à98ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Enlever5à236ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr02gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsSansRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddtionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr03cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr03dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EcartsEntre2Nombres100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EcartsEntre2Nombres1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MariagesDeNombresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr05aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr05bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C2cr05cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Doubles50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Moitiés100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NombresPairsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NombreEntiersDeDizainesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrilleDesCompétencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cycle3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculAutomatiséToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca01aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca03aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca03bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04hToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplesDe25ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplesDe250ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca08aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca08bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca09ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher10ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Retrancher1000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca03cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca03dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionsSansRetenueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04iToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04jToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04kToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca04lToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoustractionsAvecRetenuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N70ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N700ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.N7000ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplémentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca01bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02hToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca02iToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca05ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca06aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca06bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.À270ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.À2037ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiplicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablesXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.C3ca15dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca15eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca15fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca16dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca16eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca16fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca16gToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca16hToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NbresRepèresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca18dToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca18eToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3ca18fToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculRéfléchiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr01aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr01bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MariagesDeNombresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr02aToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr02bToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr02cToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommeDentiersÀ2ChiffresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommeDeDécimauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DifférenceDeDécimauxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C3cr05ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.TablesPlusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.Cycle2ToolStripMenuItem, Me.Cycle3ToolStripMenuItem, Me.AideToolStripMenuItem})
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
        Me.AdditionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ajouter1ToolStripMenuItem, Me.Ajouter2ToolStripMenuItem, Me.Ajouter5ToolStripMenuItem, Me.Ajouter10ToolStripMenuItem, Me.Ajouter100ToolStripMenuItem, Me.TablesToolStripMenuItem, Me.CalculerToolStripMenuItem, Me.Calculer20037ToolStripMenuItem, Me.Calculer2050ToolStripMenuItem, Me.Calculer200500ToolStripMenuItem, Me.AB10ToolStripMenuItem, Me.C2ca06dToolStripMenuItem})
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
        Me.TablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C2ca04aToolStripMenuItem, Me.C2ca04bToolStripMenuItem, Me.C2ca04cToolStripMenuItem, Me.C2ca04dToolStripMenuItem, Me.C2ca04eToolStripMenuItem, Me.C2ca04fToolStripMenuItem, Me.C2ca04gToolStripMenuItem, Me.C2ca04hToolStripMenuItem, Me.C2ca04iToolStripMenuItem, Me.C2ca04jToolStripMenuItem})
        Me.TablesToolStripMenuItem.Name = "TablesToolStripMenuItem"
        Me.TablesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TablesToolStripMenuItem.Text = "Tables +"
        '
        'C2ca04aToolStripMenuItem
        '
        Me.C2ca04aToolStripMenuItem.Name = "C2ca04aToolStripMenuItem"
        Me.C2ca04aToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04aToolStripMenuItem.Text = "+ 1"
        '
        'C2ca04bToolStripMenuItem
        '
        Me.C2ca04bToolStripMenuItem.Name = "C2ca04bToolStripMenuItem"
        Me.C2ca04bToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04bToolStripMenuItem.Text = "+ 2"
        '
        'C2ca04cToolStripMenuItem
        '
        Me.C2ca04cToolStripMenuItem.Name = "C2ca04cToolStripMenuItem"
        Me.C2ca04cToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04cToolStripMenuItem.Text = "+ 3"
        '
        'C2ca04dToolStripMenuItem
        '
        Me.C2ca04dToolStripMenuItem.Name = "C2ca04dToolStripMenuItem"
        Me.C2ca04dToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04dToolStripMenuItem.Text = "+ 4"
        '
        'C2ca04eToolStripMenuItem
        '
        Me.C2ca04eToolStripMenuItem.Name = "C2ca04eToolStripMenuItem"
        Me.C2ca04eToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04eToolStripMenuItem.Text = "+ 5"
        '
        'C2ca04fToolStripMenuItem
        '
        Me.C2ca04fToolStripMenuItem.Name = "C2ca04fToolStripMenuItem"
        Me.C2ca04fToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04fToolStripMenuItem.Text = "+ 6"
        '
        'C2ca04gToolStripMenuItem
        '
        Me.C2ca04gToolStripMenuItem.Name = "C2ca04gToolStripMenuItem"
        Me.C2ca04gToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04gToolStripMenuItem.Text = "+ 7"
        '
        'C2ca04hToolStripMenuItem
        '
        Me.C2ca04hToolStripMenuItem.Name = "C2ca04hToolStripMenuItem"
        Me.C2ca04hToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04hToolStripMenuItem.Text = "+ 8"
        '
        'C2ca04iToolStripMenuItem
        '
        Me.C2ca04iToolStripMenuItem.Name = "C2ca04iToolStripMenuItem"
        Me.C2ca04iToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04iToolStripMenuItem.Text = "+ 9"
        '
        'C2ca04jToolStripMenuItem
        '
        Me.C2ca04jToolStripMenuItem.Name = "C2ca04jToolStripMenuItem"
        Me.C2ca04jToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.C2ca04jToolStripMenuItem.Text = "+ 10"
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
        'C2ca06dToolStripMenuItem
        '
        Me.C2ca06dToolStripMenuItem.Name = "C2ca06dToolStripMenuItem"
        Me.C2ca06dToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.C2ca06dToolStripMenuItem.Text = "9 = 6 + ?"
        '
        'SoustractionToolStripMenuItem
        '
        Me.SoustractionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RetrancherUnToolStripMenuItem, Me.Retrancher2ToolStripMenuItem, Me.Retrancher5ToolStripMenuItem, Me.Retrancher10ToolStripMenuItem, Me.Retrancher100ToolStripMenuItem, Me.C2ca05cToolStripMenuItem, Me.C2ca05dToolStripMenuItem, Me.C2ca06eToolStripMenuItem, Me.C2ca06fToolStripMenuItem, Me.Décomposer10Avec5ToolStripMenuItem, Me.Décomposer20Avec10ToolStripMenuItem})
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
        'C2ca05cToolStripMenuItem
        '
        Me.C2ca05cToolStripMenuItem.Name = "C2ca05cToolStripMenuItem"
        Me.C2ca05cToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.C2ca05cToolStripMenuItem.Text = "27 - 7"
        '
        'C2ca05dToolStripMenuItem
        '
        Me.C2ca05dToolStripMenuItem.Name = "C2ca05dToolStripMenuItem"
        Me.C2ca05dToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.C2ca05dToolStripMenuItem.Text = "237 - 37"
        '
        'C2ca06eToolStripMenuItem
        '
        Me.C2ca06eToolStripMenuItem.Name = "C2ca06eToolStripMenuItem"
        Me.C2ca06eToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.C2ca06eToolStripMenuItem.Text = "80 - 50"
        '
        'C2ca06fToolStripMenuItem
        '
        Me.C2ca06fToolStripMenuItem.Name = "C2ca06fToolStripMenuItem"
        Me.C2ca06fToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.C2ca06fToolStripMenuItem.Text = "800 - 500"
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
        Me.ComplementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComplémentsÀ10ToolStripMenuItem, Me.ComplémentsÀ20ToolStripMenuItem, Me.ComplémentsÀ100ToolStripMenuItem, Me.DizaineSupérieureToolStripMenuItem, Me.C2ca09fToolStripMenuItem, Me.C2ca09gToolStripMenuItem, Me.De50À70IlYAToolStripMenuItem})
        Me.ComplementToolStripMenuItem.Name = "ComplementToolStripMenuItem"
        Me.ComplementToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ComplementToolStripMenuItem.Text = "Compléments"
        '
        'ComplémentsÀ10ToolStripMenuItem
        '
        Me.ComplémentsÀ10ToolStripMenuItem.Name = "ComplémentsÀ10ToolStripMenuItem"
        Me.ComplémentsÀ10ToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ10ToolStripMenuItem.Text = "Compléments à 10"
        '
        'ComplémentsÀ20ToolStripMenuItem
        '
        Me.ComplémentsÀ20ToolStripMenuItem.Name = "ComplémentsÀ20ToolStripMenuItem"
        Me.ComplémentsÀ20ToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ20ToolStripMenuItem.Text = "Compléments à 20"
        '
        'ComplémentsÀ100ToolStripMenuItem
        '
        Me.ComplémentsÀ100ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C2ca09cToolStripMenuItem, Me.C2ca09dToolStripMenuItem})
        Me.ComplémentsÀ100ToolStripMenuItem.Name = "ComplémentsÀ100ToolStripMenuItem"
        Me.ComplémentsÀ100ToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ComplémentsÀ100ToolStripMenuItem.Text = "Compléments à 100"
        '
        'C2ca09cToolStripMenuItem
        '
        Me.C2ca09cToolStripMenuItem.Name = "C2ca09cToolStripMenuItem"
        Me.C2ca09cToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.C2ca09cToolStripMenuItem.Text = "30 + ? = 100"
        '
        'C2ca09dToolStripMenuItem
        '
        Me.C2ca09dToolStripMenuItem.Name = "C2ca09dToolStripMenuItem"
        Me.C2ca09dToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.C2ca09dToolStripMenuItem.Text = "48 + ? = 100"
        '
        'DizaineSupérieureToolStripMenuItem
        '
        Me.DizaineSupérieureToolStripMenuItem.Name = "DizaineSupérieureToolStripMenuItem"
        Me.DizaineSupérieureToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.DizaineSupérieureToolStripMenuItem.Text = "À la dizaine supérieure"
        '
        'C2ca09fToolStripMenuItem
        '
        Me.C2ca09fToolStripMenuItem.Name = "C2ca09fToolStripMenuItem"
        Me.C2ca09fToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.C2ca09fToolStripMenuItem.Text = "20 + ? = 27"
        '
        'C2ca09gToolStripMenuItem
        '
        Me.C2ca09gToolStripMenuItem.Name = "C2ca09gToolStripMenuItem"
        Me.C2ca09gToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.C2ca09gToolStripMenuItem.Text = "200 + ? = 237"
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
        Me.CalculRéfléchiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ajouter7À98ToolStripMenuItem, Me.Ajouter5À236ToolStripMenuItem, Me.Enlever7à98ToolStripMenuItem, Me.Enlever5à236ToolStripMenuItem, Me.C2cr02aToolStripMenuItem, Me.C2cr02bToolStripMenuItem, Me.C2cr02cToolStripMenuItem, Me.C2cr02dToolStripMenuItem, Me.C2cr02eToolStripMenuItem, Me.C2cr02fToolStripMenuItem, Me.C2cr02gToolStripMenuItem, Me.AdditionsSansRetenuesToolStripMenuItem, Me.AddtionsAvecRetenuesToolStripMenuItem, Me.SoustractionSansRetenueToolStripMenuItem, Me.EcartsEntre2Nombres100ToolStripMenuItem, Me.EcartsEntre2Nombres1000ToolStripMenuItem, Me.MariagesDeNombresToolStripMenuItem, Me.Doubles50ToolStripMenuItem, Me.Moitiés100ToolStripMenuItem})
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
        'Enlever7à98ToolStripMenuItem
        '
        Me.Enlever7à98ToolStripMenuItem.Name = "Enlever7à98ToolStripMenuItem"
        Me.Enlever7à98ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Enlever7à98ToolStripMenuItem.Text = "98 - 7"
        '
        'Enlever5à236ToolStripMenuItem
        '
        Me.Enlever5à236ToolStripMenuItem.Name = "Enlever5à236ToolStripMenuItem"
        Me.Enlever5à236ToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.Enlever5à236ToolStripMenuItem.Text = "236 - 5"
        '
        'C2cr02aToolStripMenuItem
        '
        Me.C2cr02aToolStripMenuItem.Name = "C2cr02aToolStripMenuItem"
        Me.C2cr02aToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02aToolStripMenuItem.Text = "57 + 30"
        '
        'C2cr02bToolStripMenuItem
        '
        Me.C2cr02bToolStripMenuItem.Name = "C2cr02bToolStripMenuItem"
        Me.C2cr02bToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02bToolStripMenuItem.Text = "57 - 30"
        '
        'C2cr02cToolStripMenuItem
        '
        Me.C2cr02cToolStripMenuItem.Name = "C2cr02cToolStripMenuItem"
        Me.C2cr02cToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02cToolStripMenuItem.Text = "256 + 20"
        '
        'C2cr02dToolStripMenuItem
        '
        Me.C2cr02dToolStripMenuItem.Name = "C2cr02dToolStripMenuItem"
        Me.C2cr02dToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02dToolStripMenuItem.Text = "256 - 20"
        '
        'C2cr02eToolStripMenuItem
        '
        Me.C2cr02eToolStripMenuItem.Name = "C2cr02eToolStripMenuItem"
        Me.C2cr02eToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02eToolStripMenuItem.Text = "354 + 400"
        '
        'C2cr02fToolStripMenuItem
        '
        Me.C2cr02fToolStripMenuItem.Name = "C2cr02fToolStripMenuItem"
        Me.C2cr02fToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02fToolStripMenuItem.Text = "354 - 200"
        '
        'C2cr02gToolStripMenuItem
        '
        Me.C2cr02gToolStripMenuItem.Name = "C2cr02gToolStripMenuItem"
        Me.C2cr02gToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.C2cr02gToolStripMenuItem.Text = "54 + 50"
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
        Me.SoustractionSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C2cr03cToolStripMenuItem, Me.C2cr03dToolStripMenuItem})
        Me.SoustractionSansRetenueToolStripMenuItem.Name = "SoustractionSansRetenueToolStripMenuItem"
        Me.SoustractionSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SoustractionSansRetenueToolStripMenuItem.Text = "Soustractions sans retenue"
        '
        'C2cr03cToolStripMenuItem
        '
        Me.C2cr03cToolStripMenuItem.Name = "C2cr03cToolStripMenuItem"
        Me.C2cr03cToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.C2cr03cToolStripMenuItem.Text = "47 - 23"
        '
        'C2cr03dToolStripMenuItem
        '
        Me.C2cr03dToolStripMenuItem.Name = "C2cr03dToolStripMenuItem"
        Me.C2cr03dToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.C2cr03dToolStripMenuItem.Text = "54 - 24"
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
        Me.MariagesDeNombresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C2cr05aToolStripMenuItem, Me.C2cr05bToolStripMenuItem, Me.C2cr05cToolStripMenuItem})
        Me.MariagesDeNombresToolStripMenuItem.Name = "MariagesDeNombresToolStripMenuItem"
        Me.MariagesDeNombresToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MariagesDeNombresToolStripMenuItem.Text = "Mariages de nombres"
        '
        'C2cr05aToolStripMenuItem
        '
        Me.C2cr05aToolStripMenuItem.Name = "C2cr05aToolStripMenuItem"
        Me.C2cr05aToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.C2cr05aToolStripMenuItem.Text = "53 + 17"
        '
        'C2cr05bToolStripMenuItem
        '
        Me.C2cr05bToolStripMenuItem.Name = "C2cr05bToolStripMenuItem"
        Me.C2cr05bToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.C2cr05bToolStripMenuItem.Text = "53 + 25 + 17"
        '
        'C2cr05cToolStripMenuItem
        '
        Me.C2cr05cToolStripMenuItem.Name = "C2cr05cToolStripMenuItem"
        Me.C2cr05cToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.C2cr05cToolStripMenuItem.Text = "53 + 25 + 15 + 27"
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
        Me.AdditionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TablesPlusToolStripMenuItem, Me.C3ca01aToolStripMenuItem, Me.C3ca02aToolStripMenuItem, Me.C3ca02bToolStripMenuItem, Me.C3ca02cToolStripMenuItem, Me.C3ca03aToolStripMenuItem, Me.C3ca03bToolStripMenuItem, Me.AdditionsSansRetenueToolStripMenuItem, Me.AdditionsAvecRetenuesToolStripMenuItem, Me.MultiplesDe25ToolStripMenuItem, Me.MultiplesDe250ToolStripMenuItem, Me.C3ca08aToolStripMenuItem, Me.C3ca08bToolStripMenuItem, Me.C3ca09ToolStripMenuItem, Me.C3ca10ToolStripMenuItem, Me.C3ca11ToolStripMenuItem})
        Me.AdditionToolStripMenuItem1.Name = "AdditionToolStripMenuItem1"
        Me.AdditionToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.AdditionToolStripMenuItem1.Text = "Addition"
        '
        'C3ca01aToolStripMenuItem
        '
        Me.C3ca01aToolStripMenuItem.Name = "C3ca01aToolStripMenuItem"
        Me.C3ca01aToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca01aToolStripMenuItem.Text = "7 + 4 = ?"
        '
        'C3ca02aToolStripMenuItem
        '
        Me.C3ca02aToolStripMenuItem.Name = "C3ca02aToolStripMenuItem"
        Me.C3ca02aToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca02aToolStripMenuItem.Text = "20 + 30"
        '
        'C3ca02bToolStripMenuItem
        '
        Me.C3ca02bToolStripMenuItem.Name = "C3ca02bToolStripMenuItem"
        Me.C3ca02bToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca02bToolStripMenuItem.Text = "200 + 300"
        '
        'C3ca02cToolStripMenuItem
        '
        Me.C3ca02cToolStripMenuItem.Name = "C3ca02cToolStripMenuItem"
        Me.C3ca02cToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca02cToolStripMenuItem.Text = "2 000 + 3 000"
        '
        'C3ca03aToolStripMenuItem
        '
        Me.C3ca03aToolStripMenuItem.Name = "C3ca03aToolStripMenuItem"
        Me.C3ca03aToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca03aToolStripMenuItem.Text = "200 + 70"
        '
        'C3ca03bToolStripMenuItem
        '
        Me.C3ca03bToolStripMenuItem.Name = "C3ca03bToolStripMenuItem"
        Me.C3ca03bToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca03bToolStripMenuItem.Text = "2 000 + 37"
        '
        'AdditionsSansRetenueToolStripMenuItem
        '
        Me.AdditionsSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3ca04aToolStripMenuItem, Me.C3ca04bToolStripMenuItem, Me.C3ca04cToolStripMenuItem, Me.C3ca04dToolStripMenuItem})
        Me.AdditionsSansRetenueToolStripMenuItem.Name = "AdditionsSansRetenueToolStripMenuItem"
        Me.AdditionsSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AdditionsSansRetenueToolStripMenuItem.Text = "Additions sans retenue"
        '
        'C3ca04aToolStripMenuItem
        '
        Me.C3ca04aToolStripMenuItem.Name = "C3ca04aToolStripMenuItem"
        Me.C3ca04aToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04aToolStripMenuItem.Text = "8 + n"
        '
        'C3ca04bToolStripMenuItem
        '
        Me.C3ca04bToolStripMenuItem.Name = "C3ca04bToolStripMenuItem"
        Me.C3ca04bToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04bToolStripMenuItem.Text = "80 + n"
        '
        'C3ca04cToolStripMenuItem
        '
        Me.C3ca04cToolStripMenuItem.Name = "C3ca04cToolStripMenuItem"
        Me.C3ca04cToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04cToolStripMenuItem.Text = "800 + n"
        '
        'C3ca04dToolStripMenuItem
        '
        Me.C3ca04dToolStripMenuItem.Name = "C3ca04dToolStripMenuItem"
        Me.C3ca04dToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04dToolStripMenuItem.Text = "8 000 + n"
        '
        'AdditionsAvecRetenuesToolStripMenuItem
        '
        Me.AdditionsAvecRetenuesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3ca04eToolStripMenuItem, Me.C3ca04fToolStripMenuItem, Me.C3ca04gToolStripMenuItem, Me.C3ca04hToolStripMenuItem})
        Me.AdditionsAvecRetenuesToolStripMenuItem.Name = "AdditionsAvecRetenuesToolStripMenuItem"
        Me.AdditionsAvecRetenuesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AdditionsAvecRetenuesToolStripMenuItem.Text = "Additions avec retenues"
        '
        'C3ca04eToolStripMenuItem
        '
        Me.C3ca04eToolStripMenuItem.Name = "C3ca04eToolStripMenuItem"
        Me.C3ca04eToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04eToolStripMenuItem.Text = "8 + n"
        '
        'C3ca04fToolStripMenuItem
        '
        Me.C3ca04fToolStripMenuItem.Name = "C3ca04fToolStripMenuItem"
        Me.C3ca04fToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04fToolStripMenuItem.Text = "80 + n"
        '
        'C3ca04gToolStripMenuItem
        '
        Me.C3ca04gToolStripMenuItem.Name = "C3ca04gToolStripMenuItem"
        Me.C3ca04gToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04gToolStripMenuItem.Text = "800 + n"
        '
        'C3ca04hToolStripMenuItem
        '
        Me.C3ca04hToolStripMenuItem.Name = "C3ca04hToolStripMenuItem"
        Me.C3ca04hToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.C3ca04hToolStripMenuItem.Text = "8 000 + n"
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
        'C3ca08aToolStripMenuItem
        '
        Me.C3ca08aToolStripMenuItem.Name = "C3ca08aToolStripMenuItem"
        Me.C3ca08aToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca08aToolStripMenuItem.Text = "45 + 7,2"
        '
        'C3ca08bToolStripMenuItem
        '
        Me.C3ca08bToolStripMenuItem.Name = "C3ca08bToolStripMenuItem"
        Me.C3ca08bToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca08bToolStripMenuItem.Text = "27,4 + 17,5"
        '
        'C3ca09ToolStripMenuItem
        '
        Me.C3ca09ToolStripMenuItem.Name = "C3ca09ToolStripMenuItem"
        Me.C3ca09ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca09ToolStripMenuItem.Text = "10,5 = 10 + ?"
        '
        'C3ca10ToolStripMenuItem
        '
        Me.C3ca10ToolStripMenuItem.Name = "C3ca10ToolStripMenuItem"
        Me.C3ca10ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca10ToolStripMenuItem.Text = "18,2 + ? = 19"
        '
        'C3ca11ToolStripMenuItem
        '
        Me.C3ca11ToolStripMenuItem.Name = "C3ca11ToolStripMenuItem"
        Me.C3ca11ToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.C3ca11ToolStripMenuItem.Text = "2,5 + 2,5 = ?"
        '
        'SoustractionToolStripMenuItem1
        '
        Me.SoustractionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Retrancher10ToolStripMenuItem1, Me.Retrancher100ToolStripMenuItem1, Me.Retrancher1000ToolStripMenuItem, Me.C3ca03cToolStripMenuItem, Me.C3ca03dToolStripMenuItem, Me.SoustractionsSansRetenueToolStripMenuItem, Me.SoustractionsAvecRetenuesToolStripMenuItem})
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
        'C3ca03cToolStripMenuItem
        '
        Me.C3ca03cToolStripMenuItem.Name = "C3ca03cToolStripMenuItem"
        Me.C3ca03cToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C3ca03cToolStripMenuItem.Text = "270 - 70"
        '
        'C3ca03dToolStripMenuItem
        '
        Me.C3ca03dToolStripMenuItem.Name = "C3ca03dToolStripMenuItem"
        Me.C3ca03dToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.C3ca03dToolStripMenuItem.Text = "2 037 - 37"
        '
        'SoustractionsSansRetenueToolStripMenuItem
        '
        Me.SoustractionsSansRetenueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3ca04iToolStripMenuItem, Me.C3ca04jToolStripMenuItem, Me.C3ca04kToolStripMenuItem, Me.C3ca04lToolStripMenuItem})
        Me.SoustractionsSansRetenueToolStripMenuItem.Name = "SoustractionsSansRetenueToolStripMenuItem"
        Me.SoustractionsSansRetenueToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SoustractionsSansRetenueToolStripMenuItem.Text = "Soustractions sans retenue"
        '
        'C3ca04iToolStripMenuItem
        '
        Me.C3ca04iToolStripMenuItem.Name = "C3ca04iToolStripMenuItem"
        Me.C3ca04iToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.C3ca04iToolStripMenuItem.Text = "n - 9"
        '
        'C3ca04jToolStripMenuItem
        '
        Me.C3ca04jToolStripMenuItem.Name = "C3ca04jToolStripMenuItem"
        Me.C3ca04jToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.C3ca04jToolStripMenuItem.Text = "n - 90"
        '
        'C3ca04kToolStripMenuItem
        '
        Me.C3ca04kToolStripMenuItem.Name = "C3ca04kToolStripMenuItem"
        Me.C3ca04kToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.C3ca04kToolStripMenuItem.Text = "n - 900"
        '
        'C3ca04lToolStripMenuItem
        '
        Me.C3ca04lToolStripMenuItem.Name = "C3ca04lToolStripMenuItem"
        Me.C3ca04lToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.C3ca04lToolStripMenuItem.Text = "n - 9 000"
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
        Me.ComplémentsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3ca01bToolStripMenuItem, Me.C3ca02gToolStripMenuItem, Me.C3ca02hToolStripMenuItem, Me.C3ca02iToolStripMenuItem, Me.À270ToolStripMenuItem, Me.À2037ToolStripMenuItem, Me.C3ca05ToolStripMenuItem, Me.C3ca06aToolStripMenuItem, Me.C3ca06bToolStripMenuItem})
        Me.ComplémentsToolStripMenuItem1.Name = "ComplémentsToolStripMenuItem1"
        Me.ComplémentsToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ComplémentsToolStripMenuItem1.Text = "Compléments"
        '
        'C3ca01bToolStripMenuItem
        '
        Me.C3ca01bToolStripMenuItem.Name = "C3ca01bToolStripMenuItem"
        Me.C3ca01bToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca01bToolStripMenuItem.Text = "7 + ? = 11"
        '
        'C3ca02gToolStripMenuItem
        '
        Me.C3ca02gToolStripMenuItem.Name = "C3ca02gToolStripMenuItem"
        Me.C3ca02gToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca02gToolStripMenuItem.Text = "20 + ? = 60"
        '
        'C3ca02hToolStripMenuItem
        '
        Me.C3ca02hToolStripMenuItem.Name = "C3ca02hToolStripMenuItem"
        Me.C3ca02hToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca02hToolStripMenuItem.Text = "200 + ? = 600"
        '
        'C3ca02iToolStripMenuItem
        '
        Me.C3ca02iToolStripMenuItem.Name = "C3ca02iToolStripMenuItem"
        Me.C3ca02iToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca02iToolStripMenuItem.Text = "2 000 + ? = 6 000"
        '
        'C3ca05ToolStripMenuItem
        '
        Me.C3ca05ToolStripMenuItem.Name = "C3ca05ToolStripMenuItem"
        Me.C3ca05ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca05ToolStripMenuItem.Text = "16 + ? = 20"
        '
        'C3ca06aToolStripMenuItem
        '
        Me.C3ca06aToolStripMenuItem.Name = "C3ca06aToolStripMenuItem"
        Me.C3ca06aToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca06aToolStripMenuItem.Text = "30 + ? = 100"
        '
        'C3ca06bToolStripMenuItem
        '
        Me.C3ca06bToolStripMenuItem.Name = "C3ca06bToolStripMenuItem"
        Me.C3ca06bToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.C3ca06bToolStripMenuItem.Text = "1 360 + ? = 1 400"
        '
        'À270ToolStripMenuItem
        '
        Me.À270ToolStripMenuItem.Name = "À270ToolStripMenuItem"
        Me.À270ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.À270ToolStripMenuItem.Text = "200 à 270"
        '
        'À2037ToolStripMenuItem
        '
        Me.À2037ToolStripMenuItem.Name = "À2037ToolStripMenuItem"
        Me.À2037ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.À2037ToolStripMenuItem.Text = "2 000 à 2 037"
        '
        'MultiplicationsToolStripMenuItem
        '
        Me.MultiplicationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TablesXToolStripMenuItem, Me.X8ToolStripMenuItem, Me.nx10ToolStripMenuItem, Me.nx100ToolStripMenuItem, Me.nx1000ToolStripMenuItem, Me.X4ToolStripMenuItem, Me.X8ToolStripMenuItem1, Me.X30ToolStripMenuItem, Me.X10ToolStripMenuItem, Me.X100ToolStripMenuItem, Me.X1000ToolStripMenuItem, Me.X1ToolStripMenuItem})
        Me.MultiplicationsToolStripMenuItem.Name = "MultiplicationsToolStripMenuItem"
        Me.MultiplicationsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MultiplicationsToolStripMenuItem.Text = "Multiplications"
        '
        'TablesXToolStripMenuItem
        '
        Me.TablesXToolStripMenuItem.Name = "TablesXToolStripMenuItem"
        Me.TablesXToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TablesXToolStripMenuItem.Text = "Tables x"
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
        Me.DivisionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3ca15dToolStripMenuItem, Me.C3ca15eToolStripMenuItem, Me.C3ca15fToolStripMenuItem, Me.C3ca16dToolStripMenuItem, Me.C3ca16eToolStripMenuItem, Me.C3ca16fToolStripMenuItem, Me.C3ca16gToolStripMenuItem, Me.C3ca16hToolStripMenuItem, Me.NbresRepèresToolStripMenuItem, Me.C3ca18dToolStripMenuItem, Me.C3ca18eToolStripMenuItem, Me.C3ca18fToolStripMenuItem})
        Me.DivisionsToolStripMenuItem.Name = "DivisionsToolStripMenuItem"
        Me.DivisionsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DivisionsToolStripMenuItem.Text = "Divisions"
        '
        'C3ca15dToolStripMenuItem
        '
        Me.C3ca15dToolStripMenuItem.Name = "C3ca15dToolStripMenuItem"
        Me.C3ca15dToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca15dToolStripMenuItem.Text = "n ÷ 10"
        '
        'C3ca15eToolStripMenuItem
        '
        Me.C3ca15eToolStripMenuItem.Name = "C3ca15eToolStripMenuItem"
        Me.C3ca15eToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca15eToolStripMenuItem.Text = "n ÷ 100"
        '
        'C3ca15fToolStripMenuItem
        '
        Me.C3ca15fToolStripMenuItem.Name = "C3ca15fToolStripMenuItem"
        Me.C3ca15fToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca15fToolStripMenuItem.Text = "n ÷ 1 000"
        '
        'C3ca16dToolStripMenuItem
        '
        Me.C3ca16dToolStripMenuItem.Name = "C3ca16dToolStripMenuItem"
        Me.C3ca16dToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca16dToolStripMenuItem.Text = "120 ÷ 4"
        '
        'C3ca16eToolStripMenuItem
        '
        Me.C3ca16eToolStripMenuItem.Name = "C3ca16eToolStripMenuItem"
        Me.C3ca16eToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca16eToolStripMenuItem.Text = "120 ÷ 30"
        '
        'C3ca16fToolStripMenuItem
        '
        Me.C3ca16fToolStripMenuItem.Name = "C3ca16fToolStripMenuItem"
        Me.C3ca16fToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca16fToolStripMenuItem.Text = "3 200 ÷ 8"
        '
        'C3ca16gToolStripMenuItem
        '
        Me.C3ca16gToolStripMenuItem.Name = "C3ca16gToolStripMenuItem"
        Me.C3ca16gToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca16gToolStripMenuItem.Text = "3 200 ÷ 400"
        '
        'C3ca16hToolStripMenuItem
        '
        Me.C3ca16hToolStripMenuItem.Name = "C3ca16hToolStripMenuItem"
        Me.C3ca16hToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca16hToolStripMenuItem.Text = "600 ÷ 20"
        '
        'NbresRepèresToolStripMenuItem
        '
        Me.NbresRepèresToolStripMenuItem.Name = "NbresRepèresToolStripMenuItem"
        Me.NbresRepèresToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NbresRepèresToolStripMenuItem.Text = "Nbres repères"
        '
        'C3ca18dToolStripMenuItem
        '
        Me.C3ca18dToolStripMenuItem.Name = "C3ca18dToolStripMenuItem"
        Me.C3ca18dToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca18dToolStripMenuItem.Text = "3,7 ÷ 10"
        '
        'C3ca18eToolStripMenuItem
        '
        Me.C3ca18eToolStripMenuItem.Name = "C3ca18eToolStripMenuItem"
        Me.C3ca18eToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca18eToolStripMenuItem.Text = "3.7 ÷ 100"
        '
        'C3ca18fToolStripMenuItem
        '
        Me.C3ca18fToolStripMenuItem.Name = "C3ca18fToolStripMenuItem"
        Me.C3ca18fToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.C3ca18fToolStripMenuItem.Text = "3.7 ÷ 1 000"
        '
        'CalculRéfléchiToolStripMenuItem1
        '
        Me.CalculRéfléchiToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3cr01aToolStripMenuItem, Me.C3cr01bToolStripMenuItem, Me.MariagesDeNombresToolStripMenuItem1, Me.SommeDentiersÀ2ChiffresToolStripMenuItem, Me.DifférenceDentiersÀ2ChiffresToolStripMenuItem, Me.SommeDeDécimauxToolStripMenuItem, Me.DifférenceDeDécimauxToolStripMenuItem, Me.C3cr05ToolStripMenuItem, Me.Double100ToolStripMenuItem, Me.Moitié100ToolStripMenuItem1, Me.QuadrupleToolStripMenuItem, Me.QuartToolStripMenuItem, Me.MultiplierPar5ToolStripMenuItem, Me.MultiplierPar20ToolStripMenuItem, Me.MultiplierPar50ToolStripMenuItem, Me.DiviserPar5ToolStripMenuItem, Me.DiviserPar20ToolStripMenuItem, Me.DiviserPar50ToolStripMenuItem, Me.MultiplierPar1112ToolStripMenuItem})
        Me.CalculRéfléchiToolStripMenuItem1.Name = "CalculRéfléchiToolStripMenuItem1"
        Me.CalculRéfléchiToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.CalculRéfléchiToolStripMenuItem1.Text = "Calcul réfléchi"
        '
        'C3cr01aToolStripMenuItem
        '
        Me.C3cr01aToolStripMenuItem.Name = "C3cr01aToolStripMenuItem"
        Me.C3cr01aToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.C3cr01aToolStripMenuItem.Text = "123 - 56"
        '
        'C3cr01bToolStripMenuItem
        '
        Me.C3cr01bToolStripMenuItem.Name = "C3cr01bToolStripMenuItem"
        Me.C3cr01bToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.C3cr01bToolStripMenuItem.Text = "452 + 149"
        '
        'MariagesDeNombresToolStripMenuItem1
        '
        Me.MariagesDeNombresToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C3cr02aToolStripMenuItem, Me.C3cr02bToolStripMenuItem, Me.C3cr02cToolStripMenuItem})
        Me.MariagesDeNombresToolStripMenuItem1.Name = "MariagesDeNombresToolStripMenuItem1"
        Me.MariagesDeNombresToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.MariagesDeNombresToolStripMenuItem1.Text = "Mariages de nombres"
        '
        'C3cr02aToolStripMenuItem
        '
        Me.C3cr02aToolStripMenuItem.Name = "C3cr02aToolStripMenuItem"
        Me.C3cr02aToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.C3cr02aToolStripMenuItem.Text = "153 + 37"
        '
        'C3cr02bToolStripMenuItem
        '
        Me.C3cr02bToolStripMenuItem.Name = "C3cr02bToolStripMenuItem"
        Me.C3cr02bToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.C3cr02bToolStripMenuItem.Text = "153 + 34 + 37"
        '
        'C3cr02cToolStripMenuItem
        '
        Me.C3cr02cToolStripMenuItem.Name = "C3cr02cToolStripMenuItem"
        Me.C3cr02cToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.C3cr02cToolStripMenuItem.Text = "122 + 88 + 17 + 383"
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
        'C3cr05ToolStripMenuItem
        '
        Me.C3cr05ToolStripMenuItem.Name = "C3cr05ToolStripMenuItem"
        Me.C3cr05ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.C3cr05ToolStripMenuItem.Text = "7,12 + ? = 8"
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
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AProposToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.AideToolStripMenuItem.Text = "?"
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
        'TablesPlusToolStripMenuItem
        '
        Me.TablesPlusToolStripMenuItem.Name = "TablesPlusToolStripMenuItem"
        Me.TablesPlusToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.TablesPlusToolStripMenuItem.Text = "Tables +"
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
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents C2cr02aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02gToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents C2ca04aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04eToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04fToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04gToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04hToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04iToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca04jToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombrePairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreImpairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnMultipleDe5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnNombreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca05cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca05dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Calculer200500ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Enlever7à98ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Enlever5à236ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MariagesDeNombresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr05aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr05bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr05cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents C3ca01aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher10ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher100ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retrancher1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca03aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca03bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca03cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca03dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionsSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionsAvecRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04eToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04fToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents C3ca04gToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04hToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionsSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04iToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04jToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04kToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca04lToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionsAvecRetenuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N70ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N700ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents N7000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca06aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca06bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca05ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplesDe25ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplesDe250ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca08aToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca08bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeÉvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02eToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr02fToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca09ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents TablesXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nx1000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents DiviserPar5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiviserPar20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiviserPar50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplierPar1112ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComplémentsÀ100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca09cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca09dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DizaineSupérieureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca09fToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca09gToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca06eToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca06fToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AB10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents De50À70IlYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2ca06dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoustractionSansRetenueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr03cToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C2cr03dToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02gToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02hToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca02iToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents À270ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents À2037ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C3ca01bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesPlusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
