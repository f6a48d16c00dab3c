<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBoxNumber = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonConvertir = New System.Windows.Forms.Button()
        Me.LabelCint = New System.Windows.Forms.Label()
        Me.TextBoxCint = New System.Windows.Forms.TextBox()
        Me.LabelFix = New System.Windows.Forms.Label()
        Me.TextBoxFix = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxCdbl = New System.Windows.Forms.TextBox()
        Me.LabelCSng = New System.Windows.Forms.Label()
        Me.TextBoxCSng = New System.Windows.Forms.TextBox()
        Me.LabelSymbolDeci = New System.Windows.Forms.Label()
        Me.TextBoxSymbDeci = New System.Windows.Forms.TextBox()
        Me.LabelPartEnt = New System.Windows.Forms.Label()
        Me.TextBoxPartEnt = New System.Windows.Forms.TextBox()
        Me.LabelDeciPart = New System.Windows.Forms.Label()
        Me.TextBoxPartDeci = New System.Windows.Forms.TextBox()
        Me.LabelSansRetenue = New System.Windows.Forms.Label()
        Me.TextBoxSansRetenue = New System.Windows.Forms.TextBox()
        Me.LabelDigits = New System.Windows.Forms.Label()
        Me.Labelmax = New System.Windows.Forms.Label()
        Me.TextBoxmax = New System.Windows.Forms.TextBox()
        Me.Labelmin = New System.Windows.Forms.Label()
        Me.TextBoxmin = New System.Windows.Forms.TextBox()
        Me.GroupBoxtypenbre = New System.Windows.Forms.GroupBox()
        Me.RadioButtonNbDeci = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNbEntier = New System.Windows.Forms.RadioButton()
        Me.ButtonGenerer = New System.Windows.Forms.Button()
        Me.TextBoxShowNbre = New System.Windows.Forms.TextBox()
        Me.GroupBoxtypenbre.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxNumber
        '
        Me.TextBoxNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNumber.Location = New System.Drawing.Point(72, 17)
        Me.TextBoxNumber.Name = "TextBoxNumber"
        Me.TextBoxNumber.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxNumber.TabIndex = 0
        Me.TextBoxNumber.Text = "98,23"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Le nbre"
        '
        'ButtonConvertir
        '
        Me.ButtonConvertir.Location = New System.Drawing.Point(53, 270)
        Me.ButtonConvertir.Name = "ButtonConvertir"
        Me.ButtonConvertir.Size = New System.Drawing.Size(75, 23)
        Me.ButtonConvertir.TabIndex = 2
        Me.ButtonConvertir.Text = "Convertir"
        Me.ButtonConvertir.UseVisualStyleBackColor = True
        '
        'LabelCint
        '
        Me.LabelCint.AutoSize = True
        Me.LabelCint.Location = New System.Drawing.Point(8, 47)
        Me.LabelCint.Name = "LabelCint"
        Me.LabelCint.Size = New System.Drawing.Size(25, 13)
        Me.LabelCint.TabIndex = 4
        Me.LabelCint.Text = "Cint"
        '
        'TextBoxCint
        '
        Me.TextBoxCint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCint.Location = New System.Drawing.Point(71, 43)
        Me.TextBoxCint.Name = "TextBoxCint"
        Me.TextBoxCint.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCint.TabIndex = 3
        '
        'LabelFix
        '
        Me.LabelFix.AutoSize = True
        Me.LabelFix.Location = New System.Drawing.Point(8, 73)
        Me.LabelFix.Name = "LabelFix"
        Me.LabelFix.Size = New System.Drawing.Size(20, 13)
        Me.LabelFix.TabIndex = 6
        Me.LabelFix.Text = "Fix"
        '
        'TextBoxFix
        '
        Me.TextBoxFix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFix.Location = New System.Drawing.Point(71, 69)
        Me.TextBoxFix.Name = "TextBoxFix"
        Me.TextBoxFix.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFix.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cdbl"
        '
        'TextBoxCdbl
        '
        Me.TextBoxCdbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCdbl.Location = New System.Drawing.Point(71, 95)
        Me.TextBoxCdbl.Name = "TextBoxCdbl"
        Me.TextBoxCdbl.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCdbl.TabIndex = 7
        '
        'LabelCSng
        '
        Me.LabelCSng.AutoSize = True
        Me.LabelCSng.Location = New System.Drawing.Point(8, 125)
        Me.LabelCSng.Name = "LabelCSng"
        Me.LabelCSng.Size = New System.Drawing.Size(33, 13)
        Me.LabelCSng.TabIndex = 10
        Me.LabelCSng.Text = "CSng"
        '
        'TextBoxCSng
        '
        Me.TextBoxCSng.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCSng.Location = New System.Drawing.Point(71, 121)
        Me.TextBoxCSng.Name = "TextBoxCSng"
        Me.TextBoxCSng.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxCSng.TabIndex = 9
        '
        'LabelSymbolDeci
        '
        Me.LabelSymbolDeci.AutoSize = True
        Me.LabelSymbolDeci.Location = New System.Drawing.Point(8, 153)
        Me.LabelSymbolDeci.Name = "LabelSymbolDeci"
        Me.LabelSymbolDeci.Size = New System.Drawing.Size(92, 13)
        Me.LabelSymbolDeci.TabIndex = 12
        Me.LabelSymbolDeci.Text = "Symbole décimal :"
        '
        'TextBoxSymbDeci
        '
        Me.TextBoxSymbDeci.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSymbDeci.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSymbDeci.Location = New System.Drawing.Point(106, 147)
        Me.TextBoxSymbDeci.Name = "TextBoxSymbDeci"
        Me.TextBoxSymbDeci.Size = New System.Drawing.Size(65, 24)
        Me.TextBoxSymbDeci.TabIndex = 11
        '
        'LabelPartEnt
        '
        Me.LabelPartEnt.AutoSize = True
        Me.LabelPartEnt.Location = New System.Drawing.Point(8, 181)
        Me.LabelPartEnt.Name = "LabelPartEnt"
        Me.LabelPartEnt.Size = New System.Drawing.Size(52, 13)
        Me.LabelPartEnt.TabIndex = 14
        Me.LabelPartEnt.Text = "P. entière"
        '
        'TextBoxPartEnt
        '
        Me.TextBoxPartEnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPartEnt.Location = New System.Drawing.Point(71, 177)
        Me.TextBoxPartEnt.Name = "TextBoxPartEnt"
        Me.TextBoxPartEnt.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPartEnt.TabIndex = 13
        '
        'LabelDeciPart
        '
        Me.LabelDeciPart.AutoSize = True
        Me.LabelDeciPart.Location = New System.Drawing.Point(9, 207)
        Me.LabelDeciPart.Name = "LabelDeciPart"
        Me.LabelDeciPart.Size = New System.Drawing.Size(62, 13)
        Me.LabelDeciPart.TabIndex = 16
        Me.LabelDeciPart.Text = "P. décimale"
        '
        'TextBoxPartDeci
        '
        Me.TextBoxPartDeci.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPartDeci.Location = New System.Drawing.Point(72, 203)
        Me.TextBoxPartDeci.Name = "TextBoxPartDeci"
        Me.TextBoxPartDeci.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPartDeci.TabIndex = 15
        '
        'LabelSansRetenue
        '
        Me.LabelSansRetenue.AutoSize = True
        Me.LabelSansRetenue.Location = New System.Drawing.Point(8, 233)
        Me.LabelSansRetenue.Name = "LabelSansRetenue"
        Me.LabelSansRetenue.Size = New System.Drawing.Size(57, 13)
        Me.LabelSansRetenue.TabIndex = 18
        Me.LabelSansRetenue.Text = "Sns Rtnue"
        '
        'TextBoxSansRetenue
        '
        Me.TextBoxSansRetenue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSansRetenue.Location = New System.Drawing.Point(71, 229)
        Me.TextBoxSansRetenue.Name = "TextBoxSansRetenue"
        Me.TextBoxSansRetenue.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSansRetenue.TabIndex = 17
        '
        'LabelDigits
        '
        Me.LabelDigits.AutoSize = True
        Me.LabelDigits.Location = New System.Drawing.Point(9, 317)
        Me.LabelDigits.Name = "LabelDigits"
        Me.LabelDigits.Size = New System.Drawing.Size(105, 13)
        Me.LabelDigits.TabIndex = 19
        Me.LabelDigits.Text = "Nombre de chiffres ="
        '
        'Labelmax
        '
        Me.Labelmax.AutoSize = True
        Me.Labelmax.Location = New System.Drawing.Point(219, 49)
        Me.Labelmax.Name = "Labelmax"
        Me.Labelmax.Size = New System.Drawing.Size(26, 13)
        Me.Labelmax.TabIndex = 23
        Me.Labelmax.Text = "max"
        '
        'TextBoxmax
        '
        Me.TextBoxmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxmax.Location = New System.Drawing.Point(282, 45)
        Me.TextBoxmax.Name = "TextBoxmax"
        Me.TextBoxmax.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxmax.TabIndex = 22
        Me.TextBoxmax.Text = "1"
        '
        'Labelmin
        '
        Me.Labelmin.AutoSize = True
        Me.Labelmin.Location = New System.Drawing.Point(220, 23)
        Me.Labelmin.Name = "Labelmin"
        Me.Labelmin.Size = New System.Drawing.Size(23, 13)
        Me.Labelmin.TabIndex = 21
        Me.Labelmin.Text = "min"
        '
        'TextBoxmin
        '
        Me.TextBoxmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxmin.Location = New System.Drawing.Point(283, 19)
        Me.TextBoxmin.Name = "TextBoxmin"
        Me.TextBoxmin.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxmin.TabIndex = 20
        Me.TextBoxmin.Text = "0"
        '
        'GroupBoxtypenbre
        '
        Me.GroupBoxtypenbre.Controls.Add(Me.RadioButtonNbDeci)
        Me.GroupBoxtypenbre.Controls.Add(Me.RadioButtonNbEntier)
        Me.GroupBoxtypenbre.Location = New System.Drawing.Point(220, 79)
        Me.GroupBoxtypenbre.Name = "GroupBoxtypenbre"
        Me.GroupBoxtypenbre.Size = New System.Drawing.Size(162, 62)
        Me.GroupBoxtypenbre.TabIndex = 24
        Me.GroupBoxtypenbre.TabStop = False
        Me.GroupBoxtypenbre.Text = "Type de nombres"
        '
        'RadioButtonNbDeci
        '
        Me.RadioButtonNbDeci.AutoSize = True
        Me.RadioButtonNbDeci.Location = New System.Drawing.Point(32, 39)
        Me.RadioButtonNbDeci.Name = "RadioButtonNbDeci"
        Me.RadioButtonNbDeci.Size = New System.Drawing.Size(90, 17)
        Me.RadioButtonNbDeci.TabIndex = 1
        Me.RadioButtonNbDeci.TabStop = True
        Me.RadioButtonNbDeci.Text = "GenNbreDeci"
        Me.RadioButtonNbDeci.UseVisualStyleBackColor = True
        '
        'RadioButtonNbEntier
        '
        Me.RadioButtonNbEntier.AutoSize = True
        Me.RadioButtonNbEntier.Checked = True
        Me.RadioButtonNbEntier.Location = New System.Drawing.Point(32, 16)
        Me.RadioButtonNbEntier.Name = "RadioButtonNbEntier"
        Me.RadioButtonNbEntier.Size = New System.Drawing.Size(95, 17)
        Me.RadioButtonNbEntier.TabIndex = 0
        Me.RadioButtonNbEntier.TabStop = True
        Me.RadioButtonNbEntier.Text = "GenNbreEntier"
        Me.RadioButtonNbEntier.UseVisualStyleBackColor = True
        '
        'ButtonGenerer
        '
        Me.ButtonGenerer.Location = New System.Drawing.Point(267, 179)
        Me.ButtonGenerer.Name = "ButtonGenerer"
        Me.ButtonGenerer.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGenerer.TabIndex = 25
        Me.ButtonGenerer.Text = "Générer"
        Me.ButtonGenerer.UseVisualStyleBackColor = True
        '
        'TextBoxShowNbre
        '
        Me.TextBoxShowNbre.Location = New System.Drawing.Point(223, 153)
        Me.TextBoxShowNbre.Name = "TextBoxShowNbre"
        Me.TextBoxShowNbre.Size = New System.Drawing.Size(159, 20)
        Me.TextBoxShowNbre.TabIndex = 26
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 339)
        Me.Controls.Add(Me.TextBoxShowNbre)
        Me.Controls.Add(Me.ButtonGenerer)
        Me.Controls.Add(Me.GroupBoxtypenbre)
        Me.Controls.Add(Me.Labelmax)
        Me.Controls.Add(Me.TextBoxmax)
        Me.Controls.Add(Me.Labelmin)
        Me.Controls.Add(Me.TextBoxmin)
        Me.Controls.Add(Me.LabelDigits)
        Me.Controls.Add(Me.LabelSansRetenue)
        Me.Controls.Add(Me.TextBoxSansRetenue)
        Me.Controls.Add(Me.LabelDeciPart)
        Me.Controls.Add(Me.TextBoxPartDeci)
        Me.Controls.Add(Me.LabelPartEnt)
        Me.Controls.Add(Me.TextBoxPartEnt)
        Me.Controls.Add(Me.LabelSymbolDeci)
        Me.Controls.Add(Me.TextBoxSymbDeci)
        Me.Controls.Add(Me.LabelCSng)
        Me.Controls.Add(Me.TextBoxCSng)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxCdbl)
        Me.Controls.Add(Me.LabelFix)
        Me.Controls.Add(Me.TextBoxFix)
        Me.Controls.Add(Me.LabelCint)
        Me.Controls.Add(Me.TextBoxCint)
        Me.Controls.Add(Me.ButtonConvertir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Convertir"
        Me.GroupBoxtypenbre.ResumeLayout(False)
        Me.GroupBoxtypenbre.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonConvertir As System.Windows.Forms.Button
    Friend WithEvents LabelCint As System.Windows.Forms.Label
    Friend WithEvents TextBoxCint As System.Windows.Forms.TextBox
    Friend WithEvents LabelFix As System.Windows.Forms.Label
    Friend WithEvents TextBoxFix As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCdbl As System.Windows.Forms.TextBox
    Friend WithEvents LabelCSng As System.Windows.Forms.Label
    Friend WithEvents TextBoxCSng As System.Windows.Forms.TextBox
    Friend WithEvents LabelSymbolDeci As System.Windows.Forms.Label
    Friend WithEvents TextBoxSymbDeci As System.Windows.Forms.TextBox
    Friend WithEvents LabelPartEnt As System.Windows.Forms.Label
    Friend WithEvents TextBoxPartEnt As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeciPart As System.Windows.Forms.Label
    Friend WithEvents TextBoxPartDeci As System.Windows.Forms.TextBox
    Friend WithEvents LabelSansRetenue As System.Windows.Forms.Label
    Friend WithEvents TextBoxSansRetenue As System.Windows.Forms.TextBox
    Friend WithEvents LabelDigits As System.Windows.Forms.Label
    Friend WithEvents Labelmax As System.Windows.Forms.Label
    Friend WithEvents TextBoxmax As System.Windows.Forms.TextBox
    Friend WithEvents Labelmin As System.Windows.Forms.Label
    Friend WithEvents TextBoxmin As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxtypenbre As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonNbDeci As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNbEntier As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonGenerer As System.Windows.Forms.Button
    Friend WithEvents TextBoxShowNbre As System.Windows.Forms.TextBox

End Class
