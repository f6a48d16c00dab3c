''' <summary>
''' Fills two grids with 1-to-10 tables when the dialog loads, one of sums and one of products, both
''' built by the same routine from a lambda. The OK and Cancel buttons set the dialog result and
''' close.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each lambda gets the row number and then the column number, so row 3, column 4 shows 7
        ' here and 12 in the multiplication grid.
        RemplirTable(DataGridViewAddition, Function(ligne, colonne) ligne + colonne)
        RemplirTable(DataGridViewMultiplication, Function(ligne, colonne) ligne * colonne)
    End Sub

    ''' <summary>
    ''' Remplit une table de 1 à 10 : chaque case reçoit le résultat de l'opération entre le nombre de sa ligne et celui de sa colonne.
    ''' </summary>
    Private Sub RemplirTable(ByVal grille As DataGridView, ByVal operation As Func(Of Integer, Integer, Integer))
        ' Both rows and columns are cleared first, so loading the dialog again rebuilds the
        ' ten-by-ten grid instead of adding to it.
        grille.Rows.Clear()
        grille.Columns.Clear()
        For colonne As Integer = 1 To 10
            grille.Columns.Add("Colonne" & colonne, colonne.ToString)
        Next
        For ligne As Integer = 1 To 10
            Dim index As Integer = grille.Rows.Add()
            grille.Rows(index).HeaderCell.Value = ligne.ToString
            For colonne As Integer = 1 To 10
                ' Cell indexes start at 0 while colonne starts at 1, so cell 3 holds
                ' operation(ligne, 4).
                grille.Rows(index).Cells(colonne - 1).Value = operation(ligne, colonne)
            Next
        Next
    End Sub

End Class
