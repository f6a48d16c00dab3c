''' <summary>
''' Runs every exercise of the Cycle 2 and Cycle 3 menus and checks that right answers score 100 %,
''' then checks particular exercises one at a time. Exercices is also called by GrillesTests: it
''' flattens each cycle menu through SousMenus, keeps only leaf items and drops the two table items
''' and the two competence-grid items, which other tests cover. Each test opens a fresh main window,
''' clicks a menu item (through FermerLesFenetresModales when a dialog may open), then reads the
''' questions or fills in and checks the answers.
''' </summary>
Public Class ExercicesTests

    ''' <summary>Les exercices : les feuilles des menus des cycles, sauf les tables de Cycle 3 et les grilles.</summary>
    Shared Function Exercices(fenetre As Form, ParamArray cycles As String()) As List(Of ToolStripMenuItem)
        Dim exclus = {"TablesPlusToolStripMenuItem", "TablesXToolStripMenuItem", "GrilleDesCompétencesToolStripMenuItem", "GrilleDeCompétencesToolStripMenuItem"}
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
            ' The box is set before any exercise is clicked, so every exercise builds its
            ' questions with this setting; the Theory runs the whole loop once unmixed and once
            ' mixed.
            Controle(Of CheckBox)(fenetre, "CheckBoxMixTables").Checked = melanger
            For Each exercice In Exercices(fenetre, "Cycle2ToolStripMenuItem", "Cycle3ToolStripMenuItem")
                Dim score As String
                ' An exception raised while opening or answering becomes the score text, so one
                ' broken exercise is reported with the others instead of ending the loop.
                Try
                    FermerLesFenetresModales(Sub() exercice.PerformClick())
                    score = RepondreJusteEtVerifier(fenetre)
                Catch ex As Exception
                    score = ex.Message
                End Try
                ' Each failure line carries the item name, its visible text, the score or error,
                ' and the current questions joined by " | ", enough to find the exercise again.
                If score <> "100 % de réussite." Then echecs.Add($"{exercice.Name} « {exercice.Text} » : {score} {String.Join(" | ", Questions(fenetre))}")
            Next
        End Using
        ' Failures are gathered and asserted once, so a single run lists every failing exercise.
        Assert.True(echecs.Count = 0, String.Join(vbLf, echecs))
    End Sub

    <Fact>
    Sub PlusUn_ChoisiApresUnAutreExercice_LesBonnesReponsesDonnentCentPourCent()
        Using fenetre = OuvrirFenetrePrincipale()
            Menu(fenetre, "Ajouter100ToolStripMenuItem").PerformClick()
            ' Opening the exercise the test name calls PlusUn right after another one checks that
            ' state left by the previous exercise does not spoil the answers.
            Menu(fenetre, "C2ca04aToolStripMenuItem").PerformClick()
            Assert.Equal("100 % de réussite.", RepondreJusteEtVerifier(fenetre))
        End Using
    End Sub

    <Fact>
    Sub ComplementsALaCentaineSuperieure_LesNombresOntZeroUnites()
        Using fenetre = OuvrirFenetrePrincipale()
            Menu(fenetre, "C3ca06bToolStripMenuItem").PerformClick()
            ' Nombres gives doubles, hence 0.0: a first number such as 340 gives 340 Mod 10 = 0,
            ' while 345 would give 5 and fail.
            Assert.All(Questions(fenetre), Sub(question) Assert.Equal(0.0, Nombres(question)(0) Mod 10))
        End Using
    End Sub

    ''' <summary>Les réponses « 1 000 » écrites dans le code se lisent aussi sous une culture dont le séparateur des milliers n'est pas l'espace.</summary>
    <Fact>
    Sub MultiplesDe250_SousUneCultureAnglaise_LesBonnesReponsesDonnentCentPourCent()
        ' The culture is saved before switching to en-US, and Finally restores it even when the
        ' assertion fails, so later tests on this thread do not run under en-US.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Using fenetre = OuvrirFenetrePrincipale()
            Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
            Try
                Menu(fenetre, "MultiplesDe250ToolStripMenuItem").PerformClick()
                For rang = 0 To 9
                    ' Column 0 of each of the ten rows holds the question and column 1 the answer
                    ' box; the expected answer is written with CStr under the en-US culture now in
                    ' force.
                    Ligne(fenetre, 1, rang).Text = CStr(Reponse(Ligne(fenetre, 0, rang).Text))
                Next
                Controle(Of Button)(fenetre, "ButtonVerifier").PerformClick()
                Assert.Equal("100 % de réussite.", Controle(Of Label)(fenetre, "LabelScore").Text)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    ''' <summary>Des formes de CalculerPairQuestionReponse qu'aucun menu ne prend encore : « G - ? = D » et « G x D = » en dizaines.</summary>
    <Fact>
    Sub PairesSansMenu_LaSoustractionATrouRestePositiveEtLeProduitEstJuste()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim construire = Sub(signe As String, typeDeQuestion As Integer)
                                 ' Reflection reaches the non-public instance methods of Frm_Main
                                 ' by name, so the test can build pairs of forms that no menu item
                                 ' asks for.
                                 Dim appeler = Sub(nom As String, arguments As Object()) GetType(Frm_Main).GetMethod(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fenetre, arguments)
                                 appeler("Nettoyer", {})
                                 appeler("CalculerPairQuestionReponse", {20, 30, True, signe, 1, 9, False, typeDeQuestion})
                             End Sub
            construire("-", 2)
            ' With sign "-" and type 2, every expected answer must be zero or more; the question
            ' itself is the failure message.
            Assert.All(Questions(fenetre), Sub(question) Assert.True(Reponse(question) >= 0, question))
            construire("*", 3)
            ' With sign "*" and type 3, right answers must still score 100 %.
            Assert.Equal("100 % de réussite.", RepondreJusteEtVerifier(fenetre))
        End Using
    End Sub

    ''' <summary>
    ''' Les exercices « sans retenue » des deux cycles : chiffre à chiffre, une somme ne dépasse pas 9 et une différence
    ''' n'emprunte pas.
    ''' </summary>
    <Fact>
    Sub SansRetenue_AucuneQuestionNeDemandeDeRetenue()
        Dim retenues As New List(Of String)
        Using fenetre = OuvrirFenetrePrincipale()
            For Each nom In {"AdditionsSansRetenuesToolStripMenuItem", "SoustractionSansRetenueToolStripMenuItem", "AdditionsSansRetenueToolStripMenuItem", "SoustractionsSansRetenueToolStripMenuItem"}
                Dim item = Menu(fenetre, nom)
                ' An item with a drop-down stands for several exercises and is expanded; otherwise
                ' the item itself is the exercise.
                For Each exercice In If(item.HasDropDownItems, SousMenus(item.DropDownItems), {item})
                    FermerLesFenetresModales(Sub() exercice.PerformClick())
                    For Each question In Questions(fenetre)
                        Dim n = Nombres(question).Select(Function(x) CInt(x)).ToArray()
                        Dim addition = question.Contains(" + ")
                        ' Digits are compared from the units upwards while either number has some
                        ' left, e.g. 47 + 35 fails on 7 + 5 = 12 and 52 - 38 fails on 2 < 8; a
                        ' question is recorded once per offending column.
                        Do While n(0) > 0 OrElse n(1) > 0
                            If If(addition, n(0) Mod 10 + n(1) Mod 10 > 9, n(0) Mod 10 < n(1) Mod 10) Then retenues.Add($"{exercice.Name} : {question}")
                            n = {n(0) \ 10, n(1) \ 10}
                        Loop
                    Next
                Next
            Next
        End Using
        Assert.Empty(retenues)
    End Sub

End Class
