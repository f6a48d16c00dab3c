''' <summary>
''' Drives the main window's buttons and menus through the shared helpers, the way a user would.
''' Each test opens the window as it is at startup and loads an exercise by clicking a menu item. It
''' then clicks Générer or Vérifier and checks which buttons are enabled, the score text, the answer
''' colours or the order of the questions. Each test disposes of its own window, so no state carries
''' over from one test to the next.
''' </summary>
Public Class BoutonsTests

    <Fact>
    Sub Generer_ReconstruitLExerciceUneFoisParClicJusquAuVerifierSuivant()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim generer = Controle(Of Button)(fenetre, "ButtonGenerer")
            Dim ajouter1 = Menu(fenetre, "Ajouter1ToolStripMenuItem")
            Menu(fenetre, "Ajouter10ToolStripMenuItem").PerformClick()
            ajouter1.PerformClick()
            Dim constructions = 0
            ' The counter is attached only after the two initial loads, so it counts nothing but
            ' the rebuilds caused by Générer. The test expects each click to raise Ajouter1's
            ' Click exactly once.
            AddHandler ajouter1.Click, Sub() constructions += 1
            For clic = 1 To 4
                constructions = 0
                generer.PerformClick()
                Assert.Equal(1, constructions)
                Assert.False(generer.Enabled)
                ' Générer stays disabled until Vérifier is clicked, which turns it back on.
                Controle(Of Button)(fenetre, "ButtonVerifier").PerformClick()
                Assert.True(generer.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Sub Verifier_ColorieLesReponsesRempliesEtCompteLesJustesSurDix()
        Using fenetre = OuvrirFenetrePrincipale()
            Menu(fenetre, "Ajouter1ToolStripMenuItem").PerformClick()
            For rang = 0 To 7
                ' Rows 0 to 5 get the right answer and rows 6 and 7 get the right answer plus one,
                ' while rows 8 and 9 stay empty. Six right out of ten gives 60 %, coloured green
                ' for right, red for wrong and black for empty.
                Ligne(fenetre, 1, rang).Text = CStr(Reponse(Ligne(fenetre, 0, rang).Text) + If(rang < 6, 0, 1))
            Next
            Controle(Of Button)(fenetre, "ButtonVerifier").PerformClick()
            Assert.Equal("60 % de réussite.", Controle(Of Label)(fenetre, "LabelScore").Text)
            Dim couleurs = Enumerable.Range(0, 10).Select(Function(rang) Ligne(fenetre, 1, rang).ForeColor)
            Assert.Equal(Enumerable.Repeat(Color.Green, 6).Concat({Color.Red, Color.Red, Color.Black, Color.Black}), couleurs)
        End Using
    End Sub

    <Fact>
    Sub ModeEvaluation_UnVerifierBloqueVerifierEtGenererJusquAuChoixSuivant()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim verifier = Controle(Of Button)(fenetre, "ButtonVerifier")
            Dim generer = Controle(Of Button)(fenetre, "ButtonGenerer")
            Dim evaluation = Menu(fenetre, "ModeÉvaluationToolStripMenuItem")
            evaluation.PerformClick()
            Assert.True(evaluation.Checked)
            Menu(fenetre, "Ajouter1ToolStripMenuItem").PerformClick()
            verifier.PerformClick()
            Assert.False(verifier.Enabled)
            Assert.False(generer.Enabled)
            ' Choosing another exercise re-enables Vérifier, which the last Vérifier click in
            ' evaluation mode had disabled.
            Menu(fenetre, "Ajouter10ToolStripMenuItem").PerformClick()
            Assert.True(verifier.Enabled)
            evaluation.PerformClick()
            Assert.False(evaluation.Checked)
            verifier.PerformClick()
            Assert.True(verifier.Enabled AndAlso generer.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Melanger_DecocheLesQuestionsMontentDepuisLeHautCocheElleSuiventLeTirage()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim ajouter1 = Menu(fenetre, "Ajouter1ToolStripMenuItem")
            ' The first number of each question is the text before its first space.
            Dim nombres = Function() Questions(fenetre).Select(Function(question) CInt(question.Split(" "c)(0))).ToList()
            ajouter1.PerformClick()
            Dim ranges = nombres()
            ' Without shuffling, these numbers are distinct and rise from the top row down.
            Assert.Equal(ranges.Distinct().OrderBy(Function(n) n), ranges)
            Controle(Of CheckBox)(fenetre, "CheckBoxMixTables").Checked = True
            ajouter1.PerformClick()
            Dim tires = nombres()
            Assert.NotEqual(tires.OrderBy(Function(n) n), tires)
        End Using
    End Sub

End Class
