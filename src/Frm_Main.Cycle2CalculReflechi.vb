' Builds the ten-question mental arithmetic drills of this menu group. Each Click handler stores
' the clicked ToolStripItem in MenuClique, attaches Menu_Click to ButtonGenerer, shows sIdExo and
' sConsigne on LabelArdoise, sets MinMaxEnabled and calls Nettoyer before any list is filled.
' Operands come from Utility into the shared form lists LaListeDesQuestionGauche and
' LaListeDesQuestionDroite, and are sorted largest first when CheckBoxMixTables is unchecked. In
' most handlers a loop from index 9 down to 0 shapes the operands and appends each answer to
' LaListeDesSolutions, so answers are stored in reverse of question order. Each Label of
' TableLayoutPanel1 then receives, in control order, the question at the next index.
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "DeclarationVariables"

    'Cette variable ne sert que pour activer ou pas le menu Min-Max

#End Region

    'GENERATION ADDITIONS/SOUSTRACTIONS ETC...

#Region "Evènements"

    ''' <summary>
    ''' Adds a whole number of hundreds (0 to 900) to a three-digit left operand from 100 to 991, so
    ''' answers range from 100 up to 991 + 900 = 1891.
    ''' </summary>
    Private Sub C2cr02eToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr02eToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        ' Connects ButtonGenerer to Menu_Click for the drill just chosen; the button itself is
        ' made visible just below.
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02e"
        sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier de centaines à un nombre de 3 chiffres." & vbNewLine & "354 + 400 = ?"
        LabelArdoise.Text = sConsigne
        ' This drill reads no bound from min or max, so the Min-Max menu is switched off before
        ' Nettoyer runs.
        MinMaxEnabled = False
        Nettoyer()

        ' Zero decimal digits: every operand and answer in this drill is a whole number.
        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des octaves)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 991, 10, True)
        ' With mixing off, the left operands are shown largest first; the right operands are drawn
        ' afterwards and paired by index, so sorting does not change which values can be paired.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        ' Walks from index 9 down to 0, so LaListeDesSolutions receives the answer of question 9
        ' first and that of question 0 last.
        For i As Integer = 9 To 0 Step -1
            ' Turns the drawn digit into hundreds: a digit of 4 becomes 400, so 354 + 400 gives
            ' 754.
            LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) + LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        ' Labels are matched to indices in the order of the panel's Controls collection; compteur
        ' reaches at most 9 only while the panel holds no more than ten labels, one per generated
        ' question.
        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                compteur += 1
            End If
        Next
        ' Gives keyboard focus to ExtendedTextbox1 once the questions are shown.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Subtracts a whole number of hundreds from a three-digit number, lowering the subtrahend when
    ''' needed so the difference is never negative.
    ''' </summary>
    Private Sub C2cr02fToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr02fToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02f"
        sConsigne = sIdExo & vbNewLine & "Retrancher un nombre entier de centaines à un nombre de 3 chiffres." & vbNewLine & "354 - 200 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des octaves)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 999, 10, True)
        ' As in the other drills, sorting only orders the left operands; the subtrahends are
        ' adjusted afterwards against whichever left value ends up at the same index.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        For i As Integer = 9 To 0 Step -1
            LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) * 100
            ' Entered only when the hundreds exceed the left operand; equal values such as 300 and
            ' 300 skip it and give 0. Example: 354 and 700 drop through 600, 500 and 400 to 300,
            ' giving 354 - 300 = 54.
            If LaListeDesQuestionGauche.Item(i) < LaListeDesQuestionDroite.Item(i) Then
                ' The <= test keeps lowering a value that has just become equal: 300 against 500
                ' goes to 400, then 300, then 200, giving 100. The loop ends because the left
                ' operand is at least 100 and the right value keeps falling by 100.
                Do While LaListeDesQuestionGauche.Item(i) <= LaListeDesQuestionDroite.Item(i)
                    LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) - 100
                Loop
            End If
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) - LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ' Shows the adjusted subtrahend, so the label and the stored answer always use the
                ' same pair.
                ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " - " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Pairs a two-digit number with the tens that bring its tens digit up to 10, so the tens of
    ''' the two operands always total 100.
    ''' </summary>
    Private Sub C2cr02gToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr02gToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02g"
        sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier de dizaines à un nombre de 2 chiffres." & vbNewLine & "Exemples : 54 + 50, 78 + 37 etc..." & vbNewLine & "Remarque : les chiffres des dizaines sont complémentaires."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        ' Sorting applies to the left operands only; each right operand is computed from its left
        ' partner below, so pairs stay consistent.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' Integer division keeps the tens digit: 54 \ 10 = 5, (10 - 5) × 10 = 50, answer 104;
            ' 10 gives 90 and exactly 100, and 99 gives 10 and 109. The values drawn into this
            ' list are all overwritten here, so the draw only supplies ten slots.
            LaListeDesQuestionDroite.Item(i) = (10 - LaListeDesQuestionGauche.Item(i) \ 10) * 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) + LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Addition without carry; the left operand range comes from the Min-Max fields min and max,
    ''' which is why MinMaxEnabled is True for this drill.
    ''' </summary>
    Private Sub AdditionsSansRetenuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdditionsSansRetenuesToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr03a"
        sConsigne = sIdExo & vbNewLine & "Ajouter deux nombres." & vbNewLine & "Exemples : 34 + 45, 58 + 31 etc..." & vbNewLine & "Remarque : Additions sans retenue."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Sorting happens before the right operands exist, so each one is derived from the left
        ' value already at its final index.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' Utility.FindSansRetenueAdd derives the right operand from the left one alone; the
            ' 0–9 values drawn just before are replaced and only provide the ten slots.
            LaListeDesQuestionDroite.Item(i) = Utility.FindSansRetenueAdd(LaListeDesQuestionGauche.Item(i))
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) + LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ' FormatNumber with 0 decimals, a leading digit, no parentheses for negatives and
                ' digit grouping, so large values from the Min-Max range are shown with the
                ' current culture's thousands separator rather than as bare digits.
                ctrl1.Text = FormatNumber(LaListeDesQuestionGauche(compteur), 0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite.Item(compteur), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Addition with possible carries, where both operands are taken from the Min-Max range.
    ''' </summary>
    Private Sub AddtionsAvecRetenuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddtionsAvecRetenuesToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr03b"
        sConsigne = sIdExo & vbNewLine & "Ajouter deux nombres." & vbNewLine & "Exemples : 78 + 45, 88 + 37 etc..." & vbNewLine & "Remarque : " & " Additions avec retenues possibles."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        ' Both operands are bounded by min and max with the "+" operator; filling the lists, the
        ' answers and the labels is left to CalculerPairQuestionReponse, so this handler has no
        ' loop of its own.
        CalculerPairQuestionReponse(min, max, True, "+", min, max, True, 1)

    End Sub

    ''' <summary>
    ''' Subtractions without borrowing, with the left operand bounded by Min-Max once the bounds
    ''' have been pulled back into 10 to 1000.
    ''' </summary>
    Private Sub C2cr03cToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr03cToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr03c"
        sConsigne = sIdExo & vbNewLine & "Calculer des différences du type :" & vbNewLine & "47 – 23 = ?."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'En cas d'erreur on recadre la borne max
        If max > 1000 Then
            ' The max check runs first and also sets min to 10, so the min check below cannot fire
            ' as well: min 5 with max 2000 becomes 10 to 1000. The text boxes are rewritten so
            ' they match the corrected fields.
            MessageBox.Show("La borne supérieure doit faire au maximum 1 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "1 000"
            max = 1000
            ExtendedTextboxMin.Text = "10"
            min = 10
        End If

        'En cas d'erreur on recadre la borne min
        If min < 10 Then
            ' A min below 10 resets both bounds, including a max that was valid: min 5 with max
            ' 500 becomes 10 to 100.
            MessageBox.Show("La borne inférieure doit faire au minimum 10.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "100"
            max = 100
            ExtendedTextboxMin.Text = "10"
            min = 10
        End If

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Sorting comes before the subtrahends are chosen, so each subtrahend is picked for the
        ' left value at its final index.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' The digit count of the left operand is passed to FindNbreSansRetenuePourSoustraction
            ' along with the number itself. The 1–9 values drawn into the right list above are
            ' replaced here and only provide the ten slots.
            Dim NbDigits As Integer = Utility.NbDigits(LaListeDesQuestionGauche.Item(i))
            LaListeDesQuestionDroite.Item(i) = Utility.FindNbreSansRetenuePourSoustraction(LaListeDesQuestionGauche.Item(i), NbDigits)
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) - LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ' Grouped formatting as in the addition drill, since left operands may reach 1000
                ' under the bound checks above.
                ctrl1.Text = FormatNumber(LaListeDesQuestionGauche(compteur), 0, TriState.True, TriState.False, TriState.True).ToString & " - " & FormatNumber(LaListeDesQuestionDroite.Item(compteur), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Differences of two-digit numbers that share their units digit, so every answer is a whole
    ''' number of tens.
    ''' </summary>
    Private Sub C2cr03dToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr03dToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr03d"
        sConsigne = sIdExo & vbNewLine & "Calculer des différences du type :" & vbNewLine & "54 - 24 = ?."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        ' Sorting runs while the list still holds tens digits 1–9, before the units are added, so
        ' with mixing off the final left operands are ordered by their tens digit only.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' UneDizaine is one digit from 0 to 9 that becomes the units of both operands, so it
            ' cancels out in the difference.
            Dim UneDizaine As Integer = Utility.GenNbreEntier(0, 9)
            ' The right tens digit is drawn with the left tens digit as its upper bound, so the
            ' difference cannot be negative. The value drawn for this slot earlier is discarded.
            LaListeDesQuestionDroite.Item(i) = Utility.GenNbreEntier(1, LaListeDesQuestionGauche.Item(i))
            ' Example: tens digits 5 and 2 with UneDizaine 4 give 54 - 24 = 30.
            LaListeDesQuestionGauche.Item(i) = LaListeDesQuestionGauche.Item(i) * 10 + UneDizaine
            LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) * 10 + UneDizaine

            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) - LaListeDesQuestionDroite.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " - " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Distance from a smaller to a larger two-digit number, asked as the phrase "De a à b, il y
    ''' a".
    ''' </summary>
    Private Sub EcartsEntre2Nombres100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EcartsEntre2Nombres100ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr04a"
        sConsigne = sIdExo & vbNewLine & "Calculer des écarts ou des compléments (nombres de deux chiffres) : 26 à 42."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)

        ' Both lists are drawn independently and, with mixing off, each is sorted largest first on
        ' its own before the two are paired by index.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionDroite.Sort()
            LaListeDesQuestionGauche.Reverse()
            LaListeDesQuestionDroite.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            ' Swaps so the left value is never the larger one, making the answer Droite - Gauche
            ' zero or more: 42 and 26 become "De 26 à 42", answer 16. A swap can break the
            ' descending order set just above.
            If LaListeDesQuestionGauche.Item(i) > LaListeDesQuestionDroite.Item(i) Then
                Dim FakeNb As Integer = LaListeDesQuestionGauche.Item(i)
                LaListeDesQuestionGauche.Item(i) = LaListeDesQuestionDroite.Item(i)
                LaListeDesQuestionDroite.Item(i) = FakeNb
            End If
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(i) - LaListeDesQuestionGauche.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = "De " & LaListeDesQuestionGauche(compteur).ToString & " à " & LaListeDesQuestionDroite.Item(compteur).ToString & " , il y a"
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' The same gap exercise with three-digit numbers from 100 to 999.
    ''' </summary>
    Private Sub EcartsEntre2Nombres1000ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EcartsEntre2Nombres1000ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr04b"
        sConsigne = sIdExo & vbNewLine & "Calculer des écarts ou des compléments (nombres de trois chiffres) : 265 à 423."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 999, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(100, 999, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionDroite.Sort()
            LaListeDesQuestionGauche.Reverse()
            LaListeDesQuestionDroite.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            ' Example: 423 and 265 are swapped to "De 265 à 423", answer 158; two equal draws give
            ' 0.
            If LaListeDesQuestionGauche.Item(i) > LaListeDesQuestionDroite.Item(i) Then
                Dim FakeNb As Integer = LaListeDesQuestionGauche.Item(i)
                LaListeDesQuestionGauche.Item(i) = LaListeDesQuestionDroite.Item(i)
                LaListeDesQuestionDroite.Item(i) = FakeNb
            End If
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(i) - LaListeDesQuestionGauche.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = "De " & LaListeDesQuestionGauche(compteur).ToString & " à " & LaListeDesQuestionDroite.Item(compteur).ToString & " , il y a"
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Pairs of numbers whose sum is a multiple of ten. CheckBoxMixTables is not read here, so the
    ''' left operands keep the order in which they were drawn.
    ''' </summary>
    Private Sub C2cr05aToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr05aToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr05a"
        sConsigne = sIdExo & vbNewLine & "Identifier les nombres dont la somme est un « nombre rond » et les utiliser pour calculer des sommes de plusieurs nombres." & vbNewLine & "Mariages de nombres du type :" & vbNewLine & "53 + 17, 62 + 38."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        ' These 1–9 draws become the tens digit of each partner.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            ' The partner's units are 10 minus the left units: 53 gives 7, and a tens digit of 1
            ' makes 17, so the sum is 70. A left operand ending in 0 gives 10, adding a whole ten
            ' instead: 40 with a tens digit of 3 yields 40, and the sum is 80.
            Dim FakeNb As Integer = LaListeDesQuestionGauche.Item(i) Mod 10
            FakeNb = 10 - FakeNb

            ' Since the partner's units complete the left units to 10, left + right is always a
            ' multiple of 10, whatever the tens digit.
            LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) * 10 + FakeNb
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(i) + LaListeDesQuestionGauche.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Three-term sums in which two of the terms form a round pair, built as in the two-term drill,
    ''' and a third value from 10 to 39 is added.
    ''' </summary>
    Private Sub C2cr05bToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr05bToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr05b"
        sConsigne = sIdExo & vbNewLine & "Identifier les nombres dont la somme est un « nombre rond » et les utiliser pour calculer des sommes de plusieurs nombres." & vbNewLine & "Mariages de nombres du type :" & vbNewLine & "53 + 25 + 17, 15 + 65 + 38."
        LabelArdoise.Text = sConsigne

        'Création d'une liste pour stocker les valeurs intermédiaires ajoutées
        Dim LaListeDesQuestionCentrale As New List(Of Integer)

        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        ' The central value is unrelated to the pair, so the total need not be round: 53 + 17 + 25
        ' = 95. Only the pair Gauche and Droite sums to a multiple of ten.
        LaListeDesQuestionCentrale = Utility.GenArrayNbresEntiers(10, 39, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            Dim FakeNb As Integer = LaListeDesQuestionGauche.Item(i) Mod 10
            FakeNb = 10 - FakeNb

            ' The partner completes the left units to 10, so Gauche + Droite stays a multiple of
            ' ten before the central value is added.
            LaListeDesQuestionDroite.Item(i) = LaListeDesQuestionDroite.Item(i) * 10 + FakeNb

            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(i) + LaListeDesQuestionGauche.Item(i) + LaListeDesQuestionCentrale.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ' RndGen.Next(0, 3) returns 0, 1 or 2 and picks one of three rotations of the same
                ' three terms for each label, so the order shown varies while the stored answer
                ' stays the same.
                Select Case Utility.RndGen.Next(0, 3)
                    Case 0
                        ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " + " & LaListeDesQuestionCentrale.Item(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " ="
                    Case 1
                        ctrl1.Text = LaListeDesQuestionDroite(compteur).ToString & " + " & LaListeDesQuestionGauche.Item(compteur).ToString & " + " & LaListeDesQuestionCentrale.Item(compteur).ToString & " ="
                    Case Else
                        ctrl1.Text = LaListeDesQuestionCentrale(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " + " & LaListeDesQuestionGauche.Item(compteur).ToString & " ="
                End Select

                compteur += 1
            End If

        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Four-term sums built from two independent round pairs: Gauche with Centrale and Droite with
    ''' Centrale2.
    ''' </summary>
    Private Sub C2cr05cToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2cr05cToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr05c"
        sConsigne = sIdExo & vbNewLine & "Identifier les nombres dont la somme est un « nombre rond » et les utiliser pour calculer des sommes de plusieurs nombres." & vbNewLine & "Mariages de nombres du type :" & vbNewLine & "53 + 25 + 15 + 27."
        LabelArdoise.Text = sConsigne

        'Création de deux listes pour stocker les valeurs intermédiaires ajoutées
        Dim LaListeDesQuestionCentrale As New List(Of Integer)
        Dim LaListeDesQuestionCentrale2 As New List(Of Integer)

        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Génère les nombres (uniquement dans la table des décades)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        ' Both central lists hold tens digits 1–9 here; the loop turns each into a two-digit
        ' partner.
        LaListeDesQuestionCentrale = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        LaListeDesQuestionCentrale2 = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            Dim FakeNb As Integer = LaListeDesQuestionGauche.Item(i) Mod 10
            Dim FakeNb2 As Integer = LaListeDesQuestionDroite.Item(i) Mod 10

            FakeNb = 10 - FakeNb
            FakeNb2 = 10 - FakeNb2

            ' Each central partner completes its own operand's units to 10: Gauche 53 with tens 1
            ' gives 17, and Droite 15 with tens 2 gives 25, so 53 + 17 + 15 + 25 = 110.
            LaListeDesQuestionCentrale.Item(i) = LaListeDesQuestionCentrale.Item(i) * 10 + FakeNb
            LaListeDesQuestionCentrale2.Item(i) = LaListeDesQuestionCentrale2.Item(i) * 10 + FakeNb2

            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(i) + LaListeDesQuestionGauche.Item(i) + LaListeDesQuestionCentrale2.Item(i) + LaListeDesQuestionCentrale.Item(i))
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ' Next(0, 4) picks one of four orderings for each label; every case prints all
                ' four terms, so the answer stored above holds whatever order is shown.
                Select Case Utility.RndGen.Next(0, 4)
                    Case 0
                        ctrl1.Text = LaListeDesQuestionGauche(compteur).ToString & " + " & LaListeDesQuestionCentrale.Item(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " + " & LaListeDesQuestionCentrale2.Item(compteur).ToString & " ="
                    Case 1
                        ctrl1.Text = LaListeDesQuestionCentrale2.Item(compteur).ToString & " + " & LaListeDesQuestionGauche.Item(compteur).ToString & " + " & LaListeDesQuestionDroite(compteur).ToString & " + " & LaListeDesQuestionCentrale.Item(compteur).ToString & " ="
                    Case 2
                        ctrl1.Text = LaListeDesQuestionCentrale.Item(compteur).ToString & " + " & LaListeDesQuestionDroite.Item(compteur).ToString & " + " & LaListeDesQuestionGauche.Item(compteur).ToString & " + " & LaListeDesQuestionCentrale2.Item(compteur).ToString & " ="
                    Case Else
                        ctrl1.Text = LaListeDesQuestionDroite(compteur).ToString & " + " & LaListeDesQuestionCentrale.Item(compteur).ToString & " + " & LaListeDesQuestionGauche.Item(compteur).ToString & " + " & LaListeDesQuestionCentrale2.Item(compteur).ToString & " ="
                End Select

                compteur += 1
            End If

        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Doubles of numbers from 0 to 49, so answers run from 0 to 98; only the left list is used.
    ''' </summary>
    Private Sub Doubles50ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Doubles50ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr06"
        sConsigne = sIdExo & vbNewLine & "Calculer les doubles de nombres inférieurs à 50."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 49, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            ' Example: 37 gives 74, stored from index 9 downward like the answers of the other
            ' drills.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) * 2)
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = "Le double de " & LaListeDesQuestionGauche(compteur).ToString & " ?"
                compteur += 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Halves of even numbers between 2 and 100, drawn by the dedicated even generator.
    ''' </summary>
    Private Sub NombresPairsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NombresPairsToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr07a"
        sConsigne = sIdExo & vbNewLine & "Calculer les moitiés de nombres inférieurs à 100 : cas des nombres pairs."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()

        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(2, 100, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Génère les nombres puis les resultats puis les affiche
        For i As Integer = 9 To 0 Step -1
            ' The / operator yields a Double; because every input is even the half has no
            ' fractional part, for example 46 / 2 = 23.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) / 2)
        Next

        Dim compteur As Integer = 0

        For Each ctrl1 As Control In Me.TableLayoutPanel1.Controls
            If TypeOf ctrl1 Is Label Then
                ctrl1.Text = "La moitié de " & LaListeDesQuestionGauche(compteur).ToString & " ?"
                compteur = compteur + 1
            End If
        Next
        ' Focus moves to the first answer box once all ten questions are shown.
        ExtendedTextbox1.Focus()
    End Sub

#End Region

End Class
