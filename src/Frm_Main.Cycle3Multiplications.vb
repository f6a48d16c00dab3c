Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    '***********************************************************************************
    ' FLOAT
    '***********************************************************************************

    Private Sub X30ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X30ToolStripMenuItem.Click
        MenuClique = sender


        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16c"
        sConsigne = sIdExo + vbCrLf + "Calculer des produits du type :" + vbCrLf + "20 x 30 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' The bounds are written here, but the operands below come from fixed ranges and do not
        ' read min or max.
        ExtendedTextboxMin.Text = "1"          'Setter le Min dans le GUI
        min = 1                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Float x Float)
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 10, 10, True)
        ' Unless tables are mixed, the left operands are sorted and then reversed, so they come
        ' out in descending order before being scaled by 10.
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True)
        ' Runs from 9 down to 0, so products are appended in reverse and the tenth pair's product
        ' becomes LaListeDesSolutions(0). Both operands are multiplied by 10 before the product is
        ' taken: 2 and 3 become 20 x 30 = 600.
        For i As Integer = 9 To 0 Step -1 'Faire * 10 toutes les questions
            LaListeDesQuestionGauche(i) *= 10
            LaListeDesQuestionDroite(i) *= 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) * LaListeDesQuestionDroite(i))
        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        ' Labels are filled in the order TableLayoutPanel1.Controls lists them. The question lists
        ' hold ten items, so the panel must contain no more than ten Labels.
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = LaListeDesQuestionGauche(z).ToString + " x " + LaListeDesQuestionDroite(z).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Multiply-by-10 drill. It takes ten decimals from GenArrayNbresDeci(min, max, ...) with the
    ''' current bounds and stores each value times 10 as its solution.
    ''' </summary>
    Private Sub X10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X10ToolStripMenuItem.Click
        MenuClique = sender


        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca18a"
        sConsigne = sIdExo + vbCrLf + "Multiplier par 10 dans l’ensemble des nombres décimaux." + vbCrLf + "3,7 x 10 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 3

        'B Si max > 9999
        If max > 9999 Then
            ' The cap keeps every product below 100 000: 9 999 x 10 = 99 990. Only the upper bound
            ' is checked; when it is too large, both bounds are reset to 8 000 and 9 999.
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        'C 1) générer les questions (Float x Entier)
        LaListeDesQuestionGauche = GenArrayNbresEntiers(min * 10, max * 10, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        Dim ListeDesDecimaux As New List(Of Double)
        ListeDesDecimaux = GenArrayNbresDeci(min, max, 10, False)
        For i As Integer = 9 To 0 Step -1     'formater les nombres décimaux et enregistrer les solutions dans une liste
            ' Rounds each decimal to GenNbreEntier(1, 3) places, so questions differ in their
            ' number of decimals. FormatNumber returns a String, which is converted back to Double
            ' when stored in the list.
            ListeDesDecimaux(i) = FormatNumber(ListeDesDecimaux(i), GenNbreEntier(1, 3), TriState.False, TriState.False, TriState.True)
            ' Passed once more through the pattern the Label uses, so the value multiplied for the
            ' solution is the one the question displays.
            ListeDesDecimaux(i) = CDbl(Format(ListeDesDecimaux(i), "#,##0.###"))
            ' For example, 3,74 is stored with the answer 37,4.
            LaListeDesSolutions.Add(ListeDesDecimaux(i) * 10)
        Next

        'D 2) afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls  'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ' Shows at most three decimals with grouped thousands, the same pattern used to
                ' normalise the stored value.
                ctrl.Text = Format(ListeDesDecimaux(z), "#,##0.###") + " x 10 = "
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Multiply-by-100 drill, built like the multiply-by-10 one with a lower cap on max.
    ''' </summary>
    Private Sub X100ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X100ToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca18b"
        sConsigne = sIdExo + vbCrLf + "Multiplier par 100 dans l’ensemble des nombres décimaux." + vbCrLf + "3,7 x 100 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 3

        'B Si max > 999
        If max > 999 Then
            ' The cap keeps every product below 100 000: 999 x 100 = 99 900. When max is too
            ' large, both bounds are reset to 800 and 999.
            MessageBox.Show("La borne supérieure doit faire au maximum 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"
            max = 999
            ExtendedTextboxMin.Text = "800"
            min = 800
        End If

        'C 1) générer les questions (Float x Entier)
        LaListeDesQuestionGauche = GenArrayNbresEntiers(min * 100, max * 100, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        Dim ListeDesDecimaux As New List(Of Double)
        ListeDesDecimaux = GenArrayNbresDeci(min, max, 10, False)
        For i As Integer = 9 To 0 Step -1     'formater les nombres décimaux et enregistrer les solutions dans une liste
            ListeDesDecimaux(i) = FormatNumber(ListeDesDecimaux(i), GenNbreEntier(1, 3), TriState.False, TriState.False, TriState.True)
            ListeDesDecimaux(i) = CDbl(Format(ListeDesDecimaux(i), "#,##0.###"))
            LaListeDesSolutions.Add(ListeDesDecimaux(i) * 100)
        Next

        'D 2) afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = Format(ListeDesDecimaux(z), "#,##0.###") + " x 100 = "
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Multiply-by-1 000 drill, built like the multiply-by-10 one with a cap of 99 on max.
    ''' </summary>
    Private Sub X1000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X1000ToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca18c"
        sConsigne = sIdExo + vbCrLf + "Multiplier par 1 000 dans l’ensemble des nombres décimaux." + vbCrLf + "3,7 x 1 000 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 3

        'B Si max > 99
        If max > 99 Then
            ' The cap keeps every product below 100 000: 99 x 1 000 = 99 000. When max is too
            ' large, both bounds are reset to 80 and 99.
            MessageBox.Show("La borne supérieure doit faire au maximum 99.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "99"
            max = 99
            ExtendedTextboxMin.Text = "80"
            min = 80
        End If

        'C 1) générer les questions (Float x Entier)
        LaListeDesQuestionGauche = GenArrayNbresEntiers(min * 1000, max * 1000, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        Dim ListeDesDecimaux As New List(Of Double)
        ListeDesDecimaux = GenArrayNbresDeci(min, max, 10, False)
        For i As Integer = 9 To 0 Step -1     'formater les nombres décimiaux et enregistrer les solutions dans une liste
            ListeDesDecimaux(i) = FormatNumber(ListeDesDecimaux(i), GenNbreEntier(1, 3), TriState.False, TriState.False, TriState.True)
            ListeDesDecimaux(i) = CDbl(Format(ListeDesDecimaux(i), "#,##0.###"))
            LaListeDesSolutions.Add(ListeDesDecimaux(i) * 1000)
        Next

        'D 2) afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 'Parcourir tous les controls du TableLayoutPanel
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = Format(ListeDesDecimaux(z), "#,##0.###") + " x 1 000 = "
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Halves, thirds, quarters, doubles and triples drill. It picks ten rows of a fixed table of
    ''' statements and answers instead of using min and max.
    ''' </summary>
    Private Sub X1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X1ToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca19"
        sConsigne = sIdExo + vbCrLf + "connaître les relations entre certains nombres décimaux, comme 0,25 ; 0,5 ; 0,75 et 1 ou 2,5 ; 5 ; 7,5 et 10." + vbCrLf + "Le tiers de 7,5 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 2

        'B générer la liste
        Dim m_DecimalSeparator As String = New CultureInfo(Thread.CurrentThread.CurrentCulture.ToString).NumberFormat.NumberDecimalSeparator
        ' Only columns 0 and 1 are used. Column 0 holds the statement shown on the Label and
        ' column 1 the expected answer; row 14 pairs "2,5 est le tiers de" with 7,5.
        Dim TableauOperations(17, 17) As String

        TableauOperations(0, 0) = "0" + m_DecimalSeparator + "5 est le double de"
        TableauOperations(0, 1) = "0" + m_DecimalSeparator + "25"
        TableauOperations(1, 0) = "0" + m_DecimalSeparator + "25 est la moitié de"
        TableauOperations(1, 1) = "0" + m_DecimalSeparator + "5"
        TableauOperations(2, 0) = "0" + m_DecimalSeparator + "25 est le tiers de"
        TableauOperations(2, 1) = "0" + m_DecimalSeparator + "75"
        TableauOperations(3, 0) = "0" + m_DecimalSeparator + "75 est le triple de"
        TableauOperations(3, 1) = "0" + m_DecimalSeparator + "25"
        TableauOperations(4, 0) = "1 est le quadruple de"
        TableauOperations(4, 1) = "0" + m_DecimalSeparator + "25"
        TableauOperations(5, 0) = "0" + m_DecimalSeparator + "25 est le quart de"
        TableauOperations(5, 1) = "1"
        TableauOperations(6, 0) = "3 est le double de"
        TableauOperations(6, 1) = "1" + m_DecimalSeparator + "5"
        TableauOperations(7, 0) = "1" + m_DecimalSeparator + "5 est la moitié de"
        TableauOperations(7, 1) = "3"
        TableauOperations(8, 0) = "4" + m_DecimalSeparator + "5 est le triple de"
        TableauOperations(8, 1) = "1" + m_DecimalSeparator + "5"
        TableauOperations(9, 0) = "1" + m_DecimalSeparator + "5 est le tiers de"
        TableauOperations(9, 1) = "4" + m_DecimalSeparator + "5"
        TableauOperations(10, 0) = "6 est le quadruple de"
        TableauOperations(10, 1) = "1" + m_DecimalSeparator + "5"
        TableauOperations(11, 0) = "1" + m_DecimalSeparator + "5 est le quart de"
        TableauOperations(11, 1) = "6"
        TableauOperations(12, 0) = "5 est le double de"
        TableauOperations(12, 1) = "2" + m_DecimalSeparator + "5"
        TableauOperations(13, 0) = "2" + m_DecimalSeparator + "5 est la moitié de"
        TableauOperations(13, 1) = "5"
        TableauOperations(14, 0) = "2" + m_DecimalSeparator + "5 est le tiers de"
        TableauOperations(14, 1) = "7" + m_DecimalSeparator + "5"
        TableauOperations(15, 0) = "7" + m_DecimalSeparator + "5 est le triple de"
        TableauOperations(15, 1) = "2" + m_DecimalSeparator + "5"
        TableauOperations(16, 0) = "10 est le quadruple de"
        TableauOperations(16, 1) = "2" + m_DecimalSeparator + "5"
        TableauOperations(17, 0) = "2" + m_DecimalSeparator + "5 est le quart de"
        TableauOperations(17, 1) = "10"

        Dim IndexDesQuestions As New List(Of Integer)       'Créer la liste des index des questions
        ' Each drawn number selects one row for both the statement and its answer, so a question
        ' and its solution always come from the same row.
        IndexDesQuestions = GenArrayNbresEntiers(0, 17, 10, True)    'La remplir
        ' This only gives the list ten slots. Each slot reached by a Label is then overwritten
        ' with the answer from column 1.
        LaListeDesSolutions = GenArrayNbresDeci(1, 17, 10, True)    'Créer la liste des réponses

        'C afficher les 10 questions
        Dim z As Integer = 9                        'Initialiser le compteur 'Parcourir tous les controls du TableLayoutPanel
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = TableauOperations(IndexDesQuestions(z), 0)
                ' The answer text is converted to Double under the current culture, the same
                ' culture whose separator built it, so "7,5" reads back as 7.5 under a French
                ' culture.
                LaListeDesSolutions(z) = TableauOperations(IndexDesQuestions(z), 1)
                z -= 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    '***********************************************************************************
    ' Quotients
    '***********************************************************************************

    Private Sub C3ca15dToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca15dToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca15d"
        sConsigne = sIdExo + vbCrLf + "Diviser par 10 des nombres entiers."
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()

        ' A lower bound below 1 resets both bounds to 1 and 999, even when max was already within
        ' range. Max itself is not checked here.
        If min < 1 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 1.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"          'Setter le Max dans le GUI
            max = 999                                'setter le Max pour le calculer
            ExtendedTextboxMin.Text = "1"          'Setter le Min dans le GUI
            min = 1                                'setter le Min pour le calculer
        End If

        ' One decimal place is enough because an integer divided by 10 has at most one: 37 ÷ 10 =
        ' 3,7.
        NbDigitsInDecimalPart = 1
        CalculerPairQuestionReponse(min, max, True, "/", 10, 10, False, 1)


    End Sub

    ''' <summary>
    ''' Division of integers by 100, answered with two decimal places.
    ''' </summary>
    Private Sub C3ca15eToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca15eToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca15e"
        sConsigne = sIdExo + vbCrLf + "Diviser par 100 des nombres entiers."
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()

        If min < 1 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 1.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"          'Setter le Max dans le GUI
            max = 999                                'setter le Max pour le calculer
            ExtendedTextboxMin.Text = "1"          'Setter le Min dans le GUI
            min = 1                                'setter le Min pour le calculer
        End If

        ' Two places, because an integer divided by 100 has at most two: 37 ÷ 100 = 0,37.
        NbDigitsInDecimalPart = 2
        CalculerPairQuestionReponse(min, max, True, "/", 100, 100, False, 1)


    End Sub

    ''' <summary>
    ''' Division of integers by 1 000, answered with three decimal places.
    ''' </summary>
    Private Sub C3ca15fToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca15fToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca15f"
        sConsigne = sIdExo + vbCrLf + "Diviser par 1 000 des nombres entiers."
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = True
        Nettoyer()

        If min < 1 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 1.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"          'Setter le Max dans le GUI
            max = 999                                'setter le Max pour le calculer
            ExtendedTextboxMin.Text = "1"          'Setter le Min dans le GUI
            min = 1                                'setter le Min pour le calculer
        End If

        ' Three places, because an integer divided by 1 000 has at most three: 37 ÷ 1 000 = 0,037.
        NbDigitsInDecimalPart = 3
        CalculerPairQuestionReponse(min, max, True, "/", 1000, 1000, False, 1)


    End Sub

    ''' <summary>
    ''' Quotients like 120 ÷ 4, whose answer is always a multiple of 10.
    ''' </summary>
    Private Sub C3ca16dToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca16dToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16d"
        sConsigne = sIdExo + vbCrLf + "Calculer des quotients du type :" + vbCrLf + "120 ÷ 4 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' The bound boxes and fields are set here, but the numbers below come from fixed ranges
        ' and do not read min or max.
        ExtendedTextboxMin.Text = "9"          'Setter le Min dans le GUI
        min = 9                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Entier/Entier*10*Entier)
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True) 'Remplir la liste des nbres entier
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 20, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1 'Faire le calcul du dividende

            ' Dividend = divisor x 10 x factor, so the division is always exact and the answer is
            ' ten times the factor: divisor 4 and factor 3 give 120 ÷ 4 = 30.
            LaListeDesQuestionGauche(i) = (LaListeDesQuestionDroite(i) * 10 * GenNbreEntier(1, 10))   'Calculer le dividende

            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))  'Enregistrer la solution

        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ' Zero decimal places and the culture's group separator, so a dividend shows as 3
                ' 200 under a French culture.
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ÷ " + FormatNumber(LaListeDesQuestionDroite(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Quotients like 120 ÷ 30. Dividend and divisor both carry the factor 10, so the answer is the
    ''' random factor.
    ''' </summary>
    Private Sub C3ca16eToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca16eToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16e"
        sConsigne = sIdExo + vbCrLf + "Calculer des quotients du type :" + vbCrLf + "120 ÷ 30 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ExtendedTextboxMin.Text = "9"          'Setter le Min dans le GUI
        min = 9                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Entier/Entier)
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True) 'Remplir la liste des nbres entier
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 20, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1 'Faire le calcul du dividende

            ' The dividend is built from the unscaled divisor before the next line multiplies the
            ' divisor by 10. With divisor 4 and factor 3 the dividend is 120 and the divisor
            ' becomes 40, answer 3. Swapping the two lines would add another factor 10 to the
            ' dividend.
            LaListeDesQuestionGauche(i) = (LaListeDesQuestionDroite(i) * 10 * GenNbreEntier(1, 10))   'Calculer le dividende
            LaListeDesQuestionDroite(i) = (LaListeDesQuestionDroite(i) * 10)  'Calculer le diviseur

            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))  'Enregistrer la solution

        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ÷ " + FormatNumber(LaListeDesQuestionDroite(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Quotients like 3 200 ÷ 8, with a dividend of at least 1 000 and a whole-number answer.
    ''' </summary>
    Private Sub C3ca16fToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca16fToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16f"
        sConsigne = sIdExo + vbCrLf + "Calculer des quotients du type :" + vbCrLf + "3 200 ÷ 8 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ExtendedTextboxMin.Text = "9"          'Setter le Min dans le GUI
        min = 9                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Entier/Decimame*Entier)
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True) 'Remplir la liste des nbres entier
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 20, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1 'Faire le calcul du dividende
            ' The divisor divides this product, so the answer is always a whole number. A product
            ' below 10 is scaled by 1 000 and the rest by 100, so every dividend has at least four
            ' digits. For example, 2 x 3 = 6 gives 6 000 ÷ 2 = 3 000, and 8 x 4 = 32 gives 3 200 ÷
            ' 8 = 400.
            LaListeDesQuestionGauche(i) = (LaListeDesQuestionDroite(i) * GenNbreEntier(1, 10))

            'Multiplier le dividende par 1000 ou 100
            If LaListeDesQuestionGauche(i) < 10 Then
                LaListeDesQuestionGauche(i) *= 1000
            Else
                LaListeDesQuestionGauche(i) *= 100
            End If
            'Enregistrer la solution 
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))
        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ÷ " + FormatNumber(LaListeDesQuestionDroite(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Quotients like 3 200 ÷ 400. The dividends are built as in the previous drill and the divisor
    ''' is scaled by 100.
    ''' </summary>
    Private Sub C3ca16gToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca16gToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16g"
        sConsigne = sIdExo + vbCrLf + "Calculer des quotients du type :" + vbCrLf + "3 200 ÷ 400 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ExtendedTextboxMin.Text = "9"          'Setter le Min dans le GUI
        min = 9                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Entier/Decimame*Entier)
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True) 'Remplir la liste des nbres entier
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 20, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1 'Faire le calcul du dividende
            LaListeDesQuestionGauche(i) = (LaListeDesQuestionDroite(i) * GenNbreEntier(1, 10))

            'Multiplier le dividende par 1000 ou 100
            If LaListeDesQuestionGauche(i) < 10 Then
                LaListeDesQuestionGauche(i) *= 1000
            Else
                LaListeDesQuestionGauche(i) *= 100
            End If

            ' The divisor is scaled after the dividend, so the quotient is the random factor, or
            ' ten times it when the product was below 10. For example, 4 x 8 = 32 gives 3 200 ÷
            ' 400 = 8, and 2 x 3 = 6 gives 6 000 ÷ 200 = 30.
            LaListeDesQuestionDroite(i) *= 100                  'Calculer le diviseur
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))  'Enregistrer la solution 
        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls    'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ÷ " + FormatNumber(LaListeDesQuestionDroite(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub

    ''' <summary>
    ''' Quotients like 600 ÷ 20, where the answer is ten times the random factor.
    ''' </summary>
    Private Sub C3ca16hToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3ca16hToolStripMenuItem.Click
        MenuClique = sender

        AddHandler Me.ButtonGenerer.Click, New System.EventHandler(AddressOf Menu_Click)

        '* GUI
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        '* EXERCICE
        sIdExo = "C3ca16h"
        sConsigne = sIdExo + vbCrLf + "Calculer des quotients du type :" + vbCrLf + "600 ÷ 20 = ?"
        LabelArdoise.Text = sConsigne

        '* CALCULER
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ExtendedTextboxMin.Text = "9"          'Setter le Min dans le GUI
        min = 9                                'setter le Min pour le calculer
        ExtendedTextboxMax.Text = "100"          'Setter le Max dans le GUI
        max = 100                                'setter le Max pour le calculer

        '1) Créer les questions (Entier*10/Entier*Entier)
        LaListeDesQuestionDroite = GenArrayNbresEntiers(1, 10, 10, True) 'Remplir la liste des nbres entier
        LaListeDesQuestionGauche = GenArrayNbresEntiers(1, 20, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1 'Faire le calcul du dividende

            ' The divisor is scaled first and the dividend is built from the scaled value times ten,
            ' so the quotient is ten times the random factor: 20 and factor 3 give 600 ÷ 20 = 30.
            LaListeDesQuestionDroite(i) = (LaListeDesQuestionDroite(i) * 10)  'Calculer le diviseur
            LaListeDesQuestionGauche(i) = (LaListeDesQuestionDroite(i) * 10 * GenNbreEntier(1, 10))

            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))  'Enregistrer la solution 
        Next

        '2) Afficher les 10 questions
        Dim z As Integer = 0                        'Initialiser le compteur 
        For Each ctrl As Control In TableLayoutPanel1.Controls   'Parcourir tous les controls du TableLayoutPanel
            If TypeOf ctrl Is Label Then        'Si c’est bien un Label
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ÷ " + FormatNumber(LaListeDesQuestionDroite(z), NbDigitsInDecimalPart, TriState.True, TriState.False, TriState.True).ToString + " ="
                z += 1                          'Passer à l’index bungl suivant
            End If
        Next

        '* FOCUS
        ExtendedTextbox1.Focus()

    End Sub


End Class
