<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.LabelAddition = New System.Windows.Forms.Label()
        Me.DataGridViewAddition = New System.Windows.Forms.DataGridView()
        Me.LabelMultiplication = New System.Windows.Forms.Label()
        Me.DataGridViewMultiplication = New System.Windows.Forms.DataGridView()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.DataGridViewAddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMultiplication, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelAddition
        '
        Me.LabelAddition.AutoSize = True
        Me.LabelAddition.Location = New System.Drawing.Point(12, 9)
        Me.LabelAddition.Name = "LabelAddition"
        Me.LabelAddition.Text = "Table d'addition"
        '
        'DataGridViewAddition
        '
        Me.DataGridViewAddition.AllowUserToAddRows = False
        Me.DataGridViewAddition.AllowUserToDeleteRows = False
        Me.DataGridViewAddition.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewAddition.Location = New System.Drawing.Point(12, 28)
        Me.DataGridViewAddition.Name = "DataGridViewAddition"
        Me.DataGridViewAddition.ReadOnly = True
        Me.DataGridViewAddition.RowHeadersWidth = 50
        Me.DataGridViewAddition.Size = New System.Drawing.Size(420, 245)
        Me.DataGridViewAddition.TabIndex = 0
        '
        'LabelMultiplication
        '
        Me.LabelMultiplication.AutoSize = True
        Me.LabelMultiplication.Location = New System.Drawing.Point(444, 9)
        Me.LabelMultiplication.Name = "LabelMultiplication"
        Me.LabelMultiplication.Text = "Table de multiplication"
        '
        'DataGridViewMultiplication
        '
        Me.DataGridViewMultiplication.AllowUserToAddRows = False
        Me.DataGridViewMultiplication.AllowUserToDeleteRows = False
        Me.DataGridViewMultiplication.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridViewMultiplication.Location = New System.Drawing.Point(444, 28)
        Me.DataGridViewMultiplication.Name = "DataGridViewMultiplication"
        Me.DataGridViewMultiplication.ReadOnly = True
        Me.DataGridViewMultiplication.RowHeadersWidth = 50
        Me.DataGridViewMultiplication.Size = New System.Drawing.Size(420, 245)
        Me.DataGridViewMultiplication.TabIndex = 1
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(706, 285)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(789, 285)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Annuler"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(876, 320)
        Me.Controls.Add(Me.LabelAddition)
        Me.Controls.Add(Me.DataGridViewAddition)
        Me.Controls.Add(Me.LabelMultiplication)
        Me.Controls.Add(Me.DataGridViewMultiplication)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tables"
        CType(Me.DataGridViewAddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMultiplication, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelAddition As System.Windows.Forms.Label
    Friend WithEvents DataGridViewAddition As System.Windows.Forms.DataGridView
    Friend WithEvents LabelMultiplication As System.Windows.Forms.Label
    Friend WithEvents DataGridViewMultiplication As System.Windows.Forms.DataGridView
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
