''' <summary>
''' Clicks each cycle's competence-grid item and reads the PDF as ISO-8859-1, where every byte
''' decodes to one character, so a plain text search works. It checks the %PDF- header, then checks
''' that the first line of LabelArdoise for each exercise of that cycle appears in the file after
''' "(" and before a space.
''' </summary>
Public Class GrillesTests

    <Theory>
    <InlineData("GrilleDesCompétencesToolStripMenuItem", "Cycle2ToolStripMenuItem", "COMPETENCES_C2.pdf")>
    <InlineData("GrilleDeCompétencesToolStripMenuItem", "Cycle3ToolStripMenuItem", "COMPETENCES_C3.pdf")>
    Sub Grille_EstUnPdfDuDossierDuProgrammeQuiNommeLesExercicesDuCycle(grille As String, cycle As String, fichier As String)
        Using fenetre = OuvrirFenetrePrincipale()
            Menu(fenetre, grille).PerformClick()
            ' Show_Document ouvre le fichier par son nom relatif, depuis le dossier du programme où le README le lance.
            Dim contenu = IO.File.ReadAllText(fichier, Text.Encoding.GetEncoding("iso-8859-1"))
            Assert.StartsWith("%PDF-", contenu)
            For Each exercice In ExercicesTests.Exercices(fenetre, cycle)
                FermerLesFenetresModales(Sub() exercice.PerformClick())
                Assert.Contains("(" & Controle(Of Label)(fenetre, "LabelArdoise").Text.Split(CChar(vbCr))(0) & " ", contenu)
            Next
        End Using
    End Sub

End Class
