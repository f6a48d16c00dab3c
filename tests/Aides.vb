''' <summary>
''' Aides des tests : la fenêtre principale ouverte comme au démarrage, ses contrôles et ses menus retrouvés par leur nom,
''' les fenêtres modales (MessageBox, Frm_About, Dialog1) lues puis fermées pendant une action, et les réponses justes
''' aux questions des exercices.
''' </summary>
Module Aides

    ReadOnly Francais As New CultureInfo("fr-FR")

    Function OuvrirFenetrePrincipale() As Frm_Main
        Dim fenetre As New Frm_Main
        fenetre.Show()
        Application.DoEvents()
        Return fenetre
    End Function

    Function Controle(Of T As Control)(fenetre As Form, nom As String) As T
        Return CType(fenetre.Controls.Find(nom, True).Single(), T)
    End Function

    ''' <summary>Sous Mono, ToolStripItemCollection.Find ne descend pas dans les sous-menus : on parcourt DropDownItems.</summary>
    Iterator Function SousMenus(items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        For Each item In items.OfType(Of ToolStripMenuItem)
            Yield item
            For Each sousMenu In SousMenus(item.DropDownItems)
                Yield sousMenu
            Next
        Next
    End Function

    Function Menu(fenetre As Form, nom As String) As ToolStripMenuItem
        Return SousMenus(fenetre.MainMenuStrip.Items).Single(Function(item) item.Name = nom)
    End Function

    ''' <summary>
    ''' Lance l'action ; chaque fenêtre modale qui s'ouvre pendant ce temps est passée à lire, puis fermée.
    ''' Rend les titres des fenêtres fermées.
    ''' </summary>
    Function FermerLesFenetresModales(action As Action, Optional lire As Action(Of Form) = Nothing) As List(Of String)
        Dim titres As New List(Of String)
        Using minuteur As New Timer With {.Interval = 50}
            AddHandler minuteur.Tick,
                Sub()
                    For Each modale In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                        titres.Add(modale.Text)
                        lire?.Invoke(modale)
                        modale.Close()
                    Next
                End Sub
            minuteur.Start()
            action()
        End Using
        Return titres
    End Function

    ''' <summary>Lève un évènement protégé du contrôle (OnKeyDown, OnKeyPress, OnValidating…) comme le clavier ou le focus le lèvent.</summary>
    Sub Lever(controle As Control, methode As String, e As EventArgs)
        GetType(Control).GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controle, {e})
    End Sub

    Function Ligne(fenetre As Frm_Main, colonne As Integer, rang As Integer) As Control
        Return Controle(Of TableLayoutPanel)(fenetre, "TableLayoutPanel1").GetControlFromPosition(colonne, rang)
    End Function

    Function Questions(fenetre As Frm_Main) As List(Of String)
        Return Enumerable.Range(0, 10).Select(Function(rang) Ligne(fenetre, 0, rang).Text).ToList()
    End Function

    ''' <summary>Les nombres d'une question, écrits à la française (groupes de chiffres, virgule décimale).</summary>
    Function Nombres(question As String) As Double()
        Return Regex.Matches(question, "\d{1,3}(?:[\u00A0 ]\d{3})+(?:,\d+)?|\d+(?:,\d+)?").Cast(Of Match).
            Select(Function(m) Double.Parse(m.Value, NumberStyles.Number, Francais)).ToArray()
    End Function

    ''' <summary>La réponse juste à une question, sous les formes que prennent les questions des exercices.</summary>
    Function Reponse(question As String) As Double
        Dim n = Nombres(question)
        Select Case True
            Case question.StartsWith("De ") : Return Math.Abs(n(1) - n(0))
            Case question.StartsWith("La moitié de") : Return n(0) / 2
            Case question.StartsWith("Le double de") : Return n(0) * 2
            Case question.StartsWith("Le quart de") : Return n(0) / 4
            Case question.StartsWith("Le quadruple de") : Return n(0) * 4
            Case question.Contains("est le triple") : Return n(0) / 3
            Case question.Contains("est le tiers") : Return n(0) * 3
            Case question.Contains("est le quart") : Return n(0) * 4
            Case question.Contains("est la moitié") : Return n(0) * 2
            Case question.Contains("est le double") : Return n(0) / 2
            Case question.Contains("est le quadruple") : Return n(0) / 4
            Case question.Contains("est le dixème") : Return n(0) * 10
            Case question.Contains("c'est") : Return n(0) / n(1)
            Case question.Contains("+ ? =") : Return n(1) - n(0)
            Case question.Contains("- ? =") : Return n(0) - n(1)
            Case question.Contains("= ? x") : Return Math.Floor(n(0) / n(1))
            Case Regex.IsMatch(question, "= .* \+ \?") : Return n(0) - n(1)
            Case question.Contains(" + ") : Return n.Sum()
            Case question.Contains(" - ") : Return n(0) - n(1)
            Case question.Contains(" x ") : Return n(0) * n(1)
            Case question.Contains(" ÷ ") : Return n(0) / n(1)
        End Select
        Throw New FormatException("Question inconnue : " & question)
    End Function

    ''' <summary>
    ''' Écrit sur chaque ligne la réponse juste à sa question, arrondie comme « Vérifier » arrondit la solution
    ''' (à NbDigitsInDecimalPart décimales), puis clique « Vérifier ». Rend le score.
    ''' </summary>
    Function RepondreJusteEtVerifier(fenetre As Frm_Main) As String
        Dim nbDecimales = CInt(GetType(Frm_Main).GetField("NbDigitsInDecimalPart", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fenetre))
        For rang = 0 To 9
            Ligne(fenetre, 1, rang).Text = Math.Round(Reponse(Ligne(fenetre, 0, rang).Text), nbDecimales, MidpointRounding.AwayFromZero).ToString(Francais)
        Next
        Controle(Of Button)(fenetre, "ButtonVerifier").PerformClick()
        Return Controle(Of Label)(fenetre, "LabelScore").Text
    End Function

End Module
