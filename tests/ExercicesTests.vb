Public Class ExercicesTests

    ''' <summary>Les exercices : les feuilles des menus des cycles, sauf les tables de Cycle 3 et les grilles.</summary>
    Shared Function Exercices(fenetre As Form, ParamArray cycles As String()) As List(Of ToolStripMenuItem)
        Dim exclus = {"TablesToolStripMenuItem3", "TablesToolStripMenuItem2", "GrilleDesCompétencesToolStripMenuItem", "GrilleDeCompétencesToolStripMenuItem"}
        Return cycles.
            SelectMany(Function(cycle) SousMenus(Menu(fenetre, cycle).DropDownItems)).
            Where(Function(item) item.DropDownItems.Count = 0 AndAlso Not exclus.Contains(item.Name)).ToList()
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub ChaqueExercice_LesBonnesReponsesDonnentCentPourCent(melanger As Boolean)
        Dim echecs As New List(Of String)
        Using fenetre = OuvrirFenetrePrincipale()
            Controle(Of CheckBox)(fenetre, "CheckBoxMixTables").Checked = melanger
            For Each exercice In Exercices(fenetre, "Cycle2ToolStripMenuItem", "Cycle3ToolStripMenuItem")
                Dim score As String
                Try
                    FermerLesFenetresModales(Sub() exercice.PerformClick())
                    score = RepondreJusteEtVerifier(fenetre)
                Catch ex As Exception
                    score = ex.Message
                End Try
                If score <> "100 % de réussite." Then echecs.Add($"{exercice.Name} « {exercice.Text} » : {score} {String.Join(" | ", Questions(fenetre))}")
            Next
        End Using
        Assert.True(echecs.Count = 0, String.Join(vbLf, echecs))
    End Sub

    <Fact>
    Sub PlusUn_ChoisiApresUnAutreExercice_LesBonnesReponsesDonnentCentPourCent()
        Using fenetre = OuvrirFenetrePrincipale()
            Menu(fenetre, "Ajouter100ToolStripMenuItem").PerformClick()
            Menu(fenetre, "ToolStripMenuItem8").PerformClick()
            Assert.Equal("100 % de réussite.", RepondreJusteEtVerifier(fenetre))
        End Using
    End Sub

End Class
