''' <summary>Les outils de tirage d'Utility qu'aucun exercice n'appelle encore.</summary>
Public Class UtilityTests

    <Fact>
    Sub FindASuitableNumberWithoutRetenue_DonneUnNombreQuiSAjouteSansRetenue()
        ' The loop runs while 12 has digits left: the result's units must stay at or below 7 and
        ' its tens at or below 8.
        Dim n = {12, Utility.FindASuitableNumberWithoutRetenue(12)}
        Do While n(0) > 0
            Assert.True(n(0) Mod 10 + n(1) Mod 10 <= 9)
            n = {n(0) \ 10, n(1) \ 10}
        Loop
    End Sub

    <Fact>
    Sub LesMelangesDonnentTousLesOrdres()
        Dim ordres As New HashSet(Of String)
        Dim signes As New HashSet(Of Integer)
        Dim melangeur As New Utility.Melangeur
        ' If each order comes with probability one half, 50 tries miss one of the two orders with
        ' probability 2 × 0.5^50.
        For essai = 1 To 50
            Dim paire = {1, 2}
            Utility.ShuffleArray(paire)
            ordres.Add(String.Join(",", paire))
            signes.Add(Math.Sign(melangeur.Compare(1, 2)))
        Next
        Assert.Equal(2, ordres.Count)
        ' Only a positive sign is required; a negative one is not checked.
        Assert.Contains(1, signes)
    End Sub

End Class
