Public Class BoutonsTests

    <Fact>
    Sub Generer_ReconstruitLExerciceUneFoisParClicJusquAuVerifierSuivant()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim generer = Controle(Of Button)(fenetre, "ButtonGenerer")
            Dim ajouter1 = Menu(fenetre, "Ajouter1ToolStripMenuItem")
            Menu(fenetre, "Ajouter10ToolStripMenuItem").PerformClick()
            ajouter1.PerformClick()
            Dim constructions = 0
            AddHandler ajouter1.Click, Sub() constructions += 1
            For clic = 1 To 4
                constructions = 0
                generer.PerformClick()
                Assert.Equal(1, constructions)
                Assert.False(generer.Enabled)
                Controle(Of Button)(fenetre, "ButtonVerifier").PerformClick()
                Assert.True(generer.Enabled)
            Next
        End Using
    End Sub

End Class
