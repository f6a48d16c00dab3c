' Menu handlers of Frm_Main that each build a ten-question exercise: number-pair recall (C3ca17),
' division of decimals by 10, 100 or 1 000, and whole-number subtraction, addition and grouped
' sums. Every handler runs the same sequence: remember the clicked item, hook Menu_Click onto
' ButtonGenerer, show the instruction in LabelArdoise, set MinMaxEnabled, call Nettoyer, set
' NbDigitsInDecimalPart, generate operands and append answers to LaListeDesSolutions, then write
' the question text into the labels of TableLayoutPanel1. The form fields min and max are shared
' input; some handlers clamp them and write the clamped values back into the bound text boxes.
' Each handler adds solutions for i = 9 down to 0, so the first label found in the panel pairs
' with the last stored solution.
Option Explicit On

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Déclaration des variables globales"

#End Region

    ''' <summary>
    ''' Builds a recall exercise from a fixed table of 32 question/answer pairs, so the min/max
    ''' bounds play no part here.
    ''' </summary>
    Private Sub NbresRepèresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NbresRepèresToolStripMenuItem.Click

        ' DirectCast throws if sender is not a ToolStripItem, so this handler only works when
        ' wired to a menu item, as the Handles clause does.
        MenuClique = DirectCast(sender, ToolStripItem)
        ' Each click runs AddHandler again, so ButtonGenerer's Click raises Menu_Click once for
        ' every time a menu handler has run.
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3ca17"
        sConsigne = sIdExo & vbCrLf &
                    "connaître et utiliser les relations entre des nombres « repères » : 100, 1000 et 60 et leurs diviseurs." & vbCrLf &
                    "600 est le triple de ?"
        LabelArdoise.Text = sConsigne

        ' The bounds are disabled because every value comes from the Couples table below rather
        ' than from min and max.
        MinMaxEnabled = False

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        ' Every answer in the table is a whole number, so no decimal digits are expected.
        Me.NbDigitsInDecimalPart = 0

        ' Column 0 holds the displayed question, column 1 the expected answer; only these two
        ' columns are filled.
        Dim Couples(31, 31) As String
        ' Answers in column 1 are written as plain digits (e.g. "1000", never "1 000") because
        ' they are converted with CDbl further down; the spaced form appears only in display text.
        Couples(0, 0) = "50 est le double de"
        Couples(0, 1) = "25"

        Couples(1, 0) = "25 est la moitié de"
        Couples(1, 1) = "50"

        Couples(2, 0) = "25 est le tiers de"
        Couples(2, 1) = "75"

        Couples(3, 0) = "75 est le triple de"
        Couples(3, 1) = "25"

        Couples(4, 0) = "100 est le quadruple de"
        Couples(4, 1) = "25"

        Couples(5, 0) = "25 est le quart de"
        Couples(5, 1) = "100"

        Couples(6, 0) = "30 est le double de"
        Couples(6, 1) = "15"

        Couples(7, 0) = "15 est la moitié de"
        Couples(7, 1) = "30"

        Couples(8, 0) = "45 est le triple de"
        Couples(8, 1) = "15"

        Couples(9, 0) = "15 est le tiers de"
        Couples(9, 1) = "45"

        Couples(10, 0) = "60 est le quadruple de"
        Couples(10, 1) = "15"

        Couples(11, 0) = "15 est le quart de"
        Couples(11, 1) = "60"

        Couples(12, 0) = "250 est le tiers de"
        Couples(12, 1) = "750"

        Couples(13, 0) = "750 est le triple de"
        Couples(13, 1) = "250"

        Couples(14, 0) = "1 000 est le quadruple de"
        Couples(14, 1) = "250"

        Couples(15, 0) = "250 est le quart de"
        Couples(15, 1) = "1000"


        Couples(16, 0) = "300 est le double de"
        Couples(16, 1) = "150"

        Couples(17, 0) = "150 est la moitié de"
        Couples(17, 1) = "300"

        Couples(18, 0) = "450 est le triple de"
        Couples(18, 1) = "150"

        Couples(19, 0) = "150 est le tiers de"
        Couples(19, 1) = "450"

        Couples(20, 0) = "600 est le quadruple de"
        Couples(20, 1) = "150"

        Couples(21, 0) = "150 est le quart de"
        Couples(21, 1) = "600"

        Couples(22, 0) = "20 est le tiers de"
        Couples(22, 1) = "60"

        Couples(23, 0) = "60 est le triple de"
        Couples(23, 1) = "20"

        Couples(24, 0) = "100 est le dixème de"
        Couples(24, 1) = "1000"

        Couples(25, 0) = "10 est le dixème de"
        Couples(25, 1) = "100"

        Couples(26, 0) = "1 est le dixème de"
        Couples(26, 1) = "10"

        Couples(27, 0) = "1 000, c'est 10 fois"
        Couples(27, 1) = "100"

        Couples(28, 0) = "1 000, c'est 100 fois"
        Couples(28, 1) = "10"

        Couples(29, 0) = "100, c'est 10 fois"
        Couples(29, 1) = "10"

        Couples(30, 0) = "200 est le tiers de"
        Couples(30, 1) = "600"

        Couples(31, 0) = "600 est le triple de"
        Couples(31, 1) = "200"

        Dim indice As New List(Of Integer)

        ' indice supplies the ten row numbers that pick pairs from Couples; its entries must stay
        ' within 0 to 31, the first dimension of the table.
        indice = Utility.GenArrayNbresEntiers(0, 31, 10, True)
        ' This call provides a ten-element list whose entries are replaced one by one in the loop
        ' below with the table answers.
        LaListeDesSolutions = Utility.GenArrayNbresDeci(0, 31, 10, True)

        'Récupération des données
        Dim inc As Integer = 9
        ' Only Label controls advance the counter, and it runs from 9 down to 0, so the panel must
        ' hold no more than ten labels or indice.Item(inc) goes out of range.
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' The first label found receives row indice(9) and its answer goes to position 9,
                ' matching the other handlers where the first label's answer is the last one
                ' appended.
                MyControl.Text = Couples(indice.Item(inc), 0)
                ' Example: if indice(9) is 20, the label shows "600 est le quadruple de" and
                ' position 9 receives 150.
                LaListeDesSolutions.Item(inc) = CDbl(Couples(indice.Item(inc), 1))
                inc -= 1
            End If
        Next
    
        ' Focus goes to ExtendedTextbox1 so typing starts in that box.
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Shows ten "x ÷ 10" questions where x is drawn from min..max and rounded to one or two
    ''' decimals.
    ''' </summary>
    Private Sub C3ca18dToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca18dToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3ca18d"
        sConsigne = sIdExo & vbCrLf &
                    "Diviser par 10 dans l’ensemble des nombres décimaux." & vbCrLf &
                    "3,7 ÷ 10 = ?"
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        ' Three decimals suffice: a dividend with at most two decimals, divided by 10, has at most
        ' three, e.g. 3 456,79 ÷ 10 = 345,679.
        Me.NbDigitsInDecimalPart = 3

        ' Dividends above 9 999 are refused; max becomes 9 999 and min 8 000, and both text boxes
        ' are updated so the displayed bounds match the values used.
        If max > 9999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Sort followed by Reverse leaves the list in descending order; the mix checkbox keeps the
        ' generated order instead.
        If Not Me.CheckBoxMixTables.Checked Then
            Me.LaListeDesQuestionGauche.Sort()
            Me.LaListeDesQuestionGauche.Reverse()
        End If

        '#####################################################################################

        Dim LaListeDesQuestionDroite As New List(Of Double)
        ' Ten decimals drawn between min and max become the dividends; their values are rounded in
        ' the loop below.
        LaListeDesQuestionDroite = Utility.GenArrayNbresDeci(min, max, 10, False)

        For i As Integer = 9 To 0 Step -1
            ' FormatNumber returns a string that is converted back to Double on assignment, so
            ' this rounds the value to the number of decimals GenNbreEntier(1, 2) returns, e.g.
            ' 3456,789 with 2 becomes 3456,79.
            LaListeDesQuestionDroite(i) = FormatNumber(LaListeDesQuestionDroite(i), Utility.GenNbreEntier(1, 2), False, False, True)
            ' Formatting with "#,##0.##" and converting back keeps at most two decimals, the same
            ' limit as the rounding above.
            LaListeDesQuestionDroite(i) = Format(LaListeDesQuestionDroite(i), "#,##0.##")
            ' The answer is computed from the rounded dividend, so it matches the number the label
            ' displays.
            Me.LaListeDesSolutions.Add((LaListeDesQuestionDroite(i)) / 10)
        Next

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' Labels are filled in list order 0, 1, 2…, while solutions were appended from
                ' index 9 down, so label k's answer is the (10 - k)-th appended value.
                MyControl.Text = Format(LaListeDesQuestionDroite(inc), "#,##0.##") & " ÷ 10 = "
                inc += 1
            End If
        Next
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Same flow as the ÷ 10 handler, but dividends are rounded to exactly one decimal and divided
    ''' by 100.
    ''' </summary>
    Private Sub C3ca18eToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca18eToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3ca18e"
        sConsigne = sIdExo & vbCrLf &
                    "Diviser par 100 dans l’ensemble des nombres décimaux." & vbCrLf &
                    "3,7 ÷ 100 = ?"
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True


        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        ' One decimal in the dividend plus two more from ÷ 100 gives at most three, e.g. 3,7 ÷ 100
        ' = 0,037.
        Me.NbDigitsInDecimalPart = 3

        If max > 9999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Not Me.CheckBoxMixTables.Checked Then
            Me.LaListeDesQuestionGauche.Sort()
            Me.LaListeDesQuestionGauche.Reverse()
        End If

        '#####################################################################################

        Dim LaListeDesQuestionDroite As New List(Of Double)
        LaListeDesQuestionDroite = Utility.GenArrayNbresDeci(min, max, 10, False)

        For i As Integer = 9 To 0 Step -1
            ' The number of decimals is fixed at 1 here, unlike the random 1 or 2 used for ÷ 10.
            LaListeDesQuestionDroite(i) = FormatNumber(LaListeDesQuestionDroite(i), 1, False, False, True)
            LaListeDesQuestionDroite(i) = Format(LaListeDesQuestionDroite(i), "#,##0.#")
            ' Example: a dividend of 8 456,3 stores 84,563 as the answer.
            Me.LaListeDesSolutions.Add((LaListeDesQuestionDroite(i)) / 100)
        Next

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                MyControl.Text = Format(LaListeDesQuestionDroite(inc), "#,##0.#") & " ÷ 100 = "
                inc += 1
            End If
        Next
        ExtendedTextbox1.Focus()

    End Sub


    ''' <summary>
    ''' Same flow again with one-decimal dividends divided by 1 000.
    ''' </summary>
    Private Sub C3ca18fToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca18fToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3ca18f"
        sConsigne = sIdExo & vbCrLf &
                    "Diviser par 1 000 dans l’ensemble des nombres décimaux." & vbCrLf &
                    "3,7 ÷ 1 000 = ?"
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True


        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        ' Four decimals are needed: one from the dividend plus three from ÷ 1 000, e.g. 3,7 ÷ 1
        ' 000 = 0,0037.
        Me.NbDigitsInDecimalPart = 4

        If max > 9999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Not Me.CheckBoxMixTables.Checked Then
            Me.LaListeDesQuestionGauche.Sort()
            Me.LaListeDesQuestionGauche.Reverse()
        End If

        '#####################################################################################

        Dim LaListeDesQuestionDroite As New List(Of Double)
        LaListeDesQuestionDroite = Utility.GenArrayNbresDeci(min, max, 10, False)

        For i As Integer = 9 To 0 Step -1
            ' Rounding to one decimal before storing keeps each answer within the four expected
            ' decimals.
            LaListeDesQuestionDroite(i) = FormatNumber(LaListeDesQuestionDroite(i), 1, False, False, True)
            LaListeDesQuestionDroite(i) = Format(LaListeDesQuestionDroite(i), "#,##0.#")
            ' Example: 9 876,5 ÷ 1 000 gives 9,8765 as the stored answer.
            Me.LaListeDesSolutions.Add((LaListeDesQuestionDroite(i)) / 1000)
        Next

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' The divisor is shown as "1 000" with a space as the thousands separator,
                ' consistent with the instruction text.
                MyControl.Text = Format(LaListeDesQuestionDroite(inc), "#,##0.#") & " ÷ 1 000 = "
                inc += 1
            End If
        Next
        ExtendedTextbox1.Focus()

    End Sub

    '#################################################################
    'Opérations posées et calcul mental 
    '#################################################################
    Private Sub C3cr01aToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3cr01aToolStripMenuItem.Click

        ' Subtraction exercise: minuends are drawn from min..max and each subtrahend is drawn
        ' relative to its minuend.
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr01a"
        sConsigne = sIdExo & vbCrLf &
                    "Soustraire deux nombres entiers ronds." & vbCrLf &
                    "Exemples : 78 - 45, 808 - 637 etc..." & vbCrLf &
                    "Remarque :  Soustractions avec retenues possibles."
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        ' Differences of whole numbers are whole, so no decimals are expected.
        Me.NbDigitsInDecimalPart = 0

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Not Me.CheckBoxMixTables.Checked Then
            Me.LaListeDesQuestionGauche.Sort()
            Me.LaListeDesQuestionGauche.Reverse()
        End If

        '#####################################################################################
        'Génération des nombres à soustraire
        Me.LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        ' The ten-element list created just above is fully overwritten here; its initial values
        ' from 1..9 are never shown.
        For i As Integer = 9 To 0 Step -1
            ' The subtrahend is drawn between min and its own minuend, which bounds it by the
            ' minuend, e.g. minuend 808 with min 100 may give 637 and answer 171.
            Me.LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(min, Me.LaListeDesQuestionGauche(i))
            'Génération de la solution
            Me.LaListeDesSolutions.Add(Me.LaListeDesQuestionGauche(i) - Me.LaListeDesQuestionDroite(i))
        Next
        '#####################################################################################

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' FormatNumber with 0 decimals and digit grouping prints each operand as a whole
                ' number with thousands separators.
                MyControl.Text = FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " - " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " ="
                inc += 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Addition exercise: both operands come independently from min..max, only the left list
    ''' follows the mix-checkbox ordering.
    ''' </summary>
    Private Sub C3cr01bToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3cr01bToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr01b"
        sConsigne = sIdExo & vbCrLf &
                    "Ajouter deux nombres entiers ronds." & vbCrLf &
                    "Exemples : 78 + 45, 88 + 37 etc..." & vbCrLf &
                    "Remarque :  Additions avec retenues possibles."
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        Me.NbDigitsInDecimalPart = 0

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Sorting applies to the left operands only; the right operands keep their generated
        ' order, so pairs still vary.
        If Not Me.CheckBoxMixTables.Checked Then
            Me.LaListeDesQuestionGauche.Sort()
            Me.LaListeDesQuestionGauche.Reverse()
        End If
        '#####################################################################################
        Me.LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        '#####################################################################################
        For i As Integer = 9 To 0 Step -1
            'Génération de la solution
            Me.LaListeDesSolutions.Add((Me.LaListeDesQuestionGauche(i) + Me.LaListeDesQuestionDroite(i)))
        Next
        '#####################################################################################

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' The "+" shown here must match the sum stored above, since the label and the
                ' answer are produced from the same index.
                MyControl.Text = FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " ="
                inc += 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub


    ''' <summary>
    ''' Pairing exercise: each left operand from min..max is matched with the value NbComplement
    ''' returns for it, and the answer is their sum.
    ''' </summary>
    Private Sub C3cr02aToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3cr02aToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr02a"
        sConsigne = sIdExo & vbCrLf &
                    "Calculer des sommes de plusieurs nombres entiers en regroupant des termes qui vont bien ensemble." & vbCrLf &
                    "Mariages de nombres du type :" & vbCrLf &
                    "153 + 37, 62 + 38."
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        Me.NbDigitsInDecimalPart = 0

        '#####################################################################################
        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' This list only gives ten slots; every entry is replaced inside the loop.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, False)

        ' The left list is left unsorted here, so questions appear in generated order whatever the
        ' mix checkbox says.
        For i As Integer = 9 To 0 Step -1
            ' CInt converts NbComplement's result to an Integer, rounding it if it is not whole.
            Me.LaListeDesQuestionDroite(i) = CInt(Utility.NbComplement(Me.LaListeDesQuestionGauche(i)))
            'Génération de la solution
            Me.LaListeDesSolutions.Add((Me.LaListeDesQuestionGauche(i) + Me.LaListeDesQuestionDroite(i)))
        Next
        '#####################################################################################

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls

            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' Operands are shown left then right, in the order they were paired.
                MyControl.Text = FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " ="
                inc += 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Three-term sums: a left operand, a middle term from 10..89 and the NbComplement partner of
    ''' the left operand, shown in a random rotation.
    ''' </summary>
    Private Sub C3cr02bToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3cr02bToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr02b"
        sConsigne = sIdExo & vbCrLf &
                    "Calculer des sommes de plusieurs nombres entiers en regroupant des termes qui vont bien ensemble." & vbCrLf &
                    "Mariages de nombres du type :" & vbCrLf &
                    "153 + 34 + 37, 56 + 562 + 38."
        LabelArdoise.Text = sConsigne

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        Me.NbDigitsInDecimalPart = 0

        '#####################################################################################

        If max > 9999 Then
            ' With max above 9 999 the bounds are reset to 8 880..9 999 and the text boxes are
            ' updated to match.
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 880"
            min = 8880
        End If

        ' Milieu holds the middle term that is not paired with anything.
        Dim Milieu As New List(Of Integer)

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ' Middle terms lie between 10 and 89, so the extra term added to each sum stays small
        ' compared with the paired operands.
        Milieu = Utility.GenArrayNbresEntiers(10, 89, 10, True)


        ' Only the slots matter here; the loop replaces every value with the NbComplement partner.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, False)

        For i As Integer = 9 To 0 Step -1
            ' Each partner is computed from the left operand at the same index, so the pair stays
            ' matched whatever order the label uses.
            Me.LaListeDesQuestionDroite(i) = CInt(Utility.NbComplement(Me.LaListeDesQuestionGauche(i)))
            'Génération de la solution
            Me.LaListeDesSolutions.Add((Me.LaListeDesQuestionGauche(i) + Milieu.Item(i) + Me.LaListeDesQuestionDroite(i)))
        Next
        '#####################################################################################

        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls


            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' The rotation is chosen per label and never changes the stored answer, since the
                ' three terms are simply added.
                Select Case Utility.RndGen.Next(0, 3)
                    Case 0
                        ' Order: left, middle, partner.
                        MyControl.Text = FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(Milieu.Item(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " ="

                    Case 1
                        ' Order: partner, left, middle, which separates the paired terms less
                        ' often than a fully random shuffle would.
                        MyControl.Text = FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(Milieu.Item(inc), 0, True, False, True).ToString & " ="

                    Case Else
                        ' Any value other than 0 or 1 lands here: middle, partner, left.
                        MyControl.Text = FormatNumber(Milieu.Item(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " ="

                End Select

                inc += 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Four-term sums: two operands from min..max, each with its own NbComplement partner, shown in
    ''' one of four orders.
    ''' </summary>
    Private Sub C3cr02cToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3cr02cToolStripMenuItem.Click

        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr02c"
        sConsigne = sIdExo & vbCrLf &
                    "Calculer des sommes de plusieurs nombres entiers en regroupant des termes qui vont bien ensemble." & vbCrLf &
                    "Mariages de nombres du type :" & vbCrLf &
                    "122 + 88 + 17 + 383, 14 + 56 + 562 + 38."
        LabelArdoise.Text = sConsigne

        ' ML0 will hold the partners of the left operands and ML1 those of the right operands.
        Dim ML0 As New List(Of Integer)
        Dim ML1 As New List(Of Integer)

        'Les réglages des bornes sont autorisés
        MinMaxEnabled = True

        'Nettoyage de l'interface avant de poursuivre
        Nettoyer()

        Me.NbDigitsInDecimalPart = 0

        '#####################################################################################

        If max > 999 Then
            ' Bounds above 999 are reset to 880..999, and both text boxes are rewritten to show
            ' the values actually used.
            MessageBox.Show("La borne supérieure doit faire au maximum 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"
            max = 999
            ExtendedTextboxMin.Text = "880"
            min = 880
        End If


        Me.LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ' Like ML1 below, this list is only a ten-slot container; the loop overwrites every entry.
        ML0 = Utility.GenArrayNbresEntiers(1, 9, 10, False)


        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ML1 = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        For i As Integer = 9 To 0 Step -1
            ' Each operand gets its partner at the same index, e.g. if NbComplement(122) returns
            ' 88, that index displays both 122 and 88.
            ML0(i) = CInt(Utility.NbComplement(Me.LaListeDesQuestionGauche(i)))
            ML1(i) = CInt(Utility.NbComplement(Me.LaListeDesQuestionDroite(i)))

            'Génération de la solution
            Me.LaListeDesSolutions.Add(Me.LaListeDesQuestionDroite(i) + Me.LaListeDesQuestionGauche(i) + ML1(i) + ML0(i))

        Next
        '#####################################################################################


        'Récupération des données
        Dim inc As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is System.Windows.Forms.Label Then
                ' Each of the four orders below shows all four terms exactly once, so the answer
                ' computed above holds for every choice.
                Select Case Utility.RndGen.Next(0, 4)

                    Case 0
                        MyControl.Text = FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML0(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML1(inc), 0, True, False, True).ToString & " ="
                    Case 1
                        MyControl.Text = FormatNumber(ML1(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML0(inc), 0, True, False, True).ToString & " ="
                    Case 2
                        MyControl.Text = FormatNumber(ML0(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML1(inc), 0, True, False, True).ToString & " ="
                    Case Else
                        MyControl.Text = FormatNumber(Me.LaListeDesQuestionDroite(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML0(inc), 0, True, False, True).ToString & " + " & FormatNumber(Me.LaListeDesQuestionGauche(inc), 0, True, False, True).ToString & " + " & FormatNumber(ML1(inc), 0, True, False, True).ToString & " ="
                End Select

                inc += 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

End Class
