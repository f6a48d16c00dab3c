''' <summary>
''' Opens the main window through OuvrirFenetrePrincipale and checks what a user first meets: the
''' title prefix, the welcome text of LabelArdoise and the four top-level menus in their order. The
''' About and Tables tests click a menu item inside FermerLesFenetresModales, and its second lambda
''' reads the labels or grids of each modal window it receives. The Quit test has no Using block
''' because its assertion is that the menu click alone leaves the form disposed.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Sub LaFenetrePrincipaleSOuvreAvecSonTitreSonTexteDAccueilEtSesMenus()
        Using fenetre = OuvrirFenetrePrincipale()
            Assert.StartsWith("Calcul Mental Pro -- Version ", fenetre.Text)
            Assert.StartsWith("Choisis dans les menus", Controle(Of Label)(fenetre, "LabelArdoise").Text)
            Assert.Equal({"Fichier", "Cycle 2", "Cycle 3", "?"}, fenetre.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        End Using
    End Sub

    <Fact>
    Sub APropos_MontreLeTitreEtLaVersionDuProgramme()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim textes As New List(Of String)
            Dim titres = FermerLesFenetresModales(
                Sub() Menu(fenetre, "AProposToolStripMenuItem").PerformClick(),
                Sub(modale) textes.AddRange(modale.Controls.OfType(Of Label).Select(Function(l) l.Text)))
            ' Splitting the title on spaces gives Calcul, Mental, Pro, --, Version and then the
            ' version itself at index 5, so the About label must repeat exactly that word.
            Dim version = fenetre.Text.Split(" "c)(5)
            Assert.Equal({"A propos de CalculMental"}, titres)
            Assert.Equal({"CalculMental", "Version " & version}, textes)
        End Using
    End Sub

    <Theory>
    <InlineData("TablesPlusToolStripMenuItem")>
    <InlineData("TablesXToolStripMenuItem")>
    Sub Tables_MontrentLesTablesDAdditionEtDeMultiplication(nomDuMenu As String)
        Using fenetre = OuvrirFenetrePrincipale()
            Dim grilles As New List(Of DataGridView)
            FermerLesFenetresModales(
                Sub() Menu(fenetre, nomDuMenu).PerformClick(),
                Sub(modale) grilles.AddRange(modale.Controls.OfType(Of DataGridView)))
            Assert.Equal(2, grilles.Count)
            ' With zero-based indices, row 5 and column 6 are the sixth row and seventh column, so
            ' the cell holds 6 + 7 = 13 in the first grid and 6 × 7 = 42 in the second.
            Assert.Equal("13", grilles(0).Rows(5).Cells(6).Value.ToString)
            Assert.Equal("42", grilles(1).Rows(5).Cells(6).Value.ToString)
            Assert.True(grilles.All(Function(g) g.ReadOnly AndAlso g.RowCount = 10 AndAlso g.ColumnCount = 10))
        End Using
    End Sub

    <Fact>
    Sub Quitter_FermeLaFenetrePrincipale()
        Dim fenetre = OuvrirFenetrePrincipale()
        Menu(fenetre, "QuitterToolStripMenuItem").PerformClick()
        Assert.True(fenetre.IsDisposed)
    End Sub

End Class
