Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Menus"

#Region "Calculer des compléments Personnes"
    Private Sub C2ca09dToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ca09dToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca09d"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les compléments à 100 du type :" & vbNewLine _
            & "48 + ? = 100."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(0, 99, True, "+", 100, 100, False, 2)
    End Sub

    Private Sub DizaineSupérieureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DizaineSupérieureToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca09e"
        sConsigne = sIdExo & vbNewLine _
            & "connaître les compléments à la dizaine supérieure (pour les dizaines inférieures à 100)." & vbNewLine _
            & "16 + ? = 20"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        ' The boxes and the min and max fields are set together, so the displayed bounds match the
        ' ones used to draw the numbers.
        ExtendedTextboxMin.Text = "1"
        min = 1
        ExtendedTextboxMax.Text = "100"
        max = 100
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' With the box unchecked, the questions are shown from largest to smallest. When it is
        ' checked, they keep the order in which they were drawn.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        ' The values drawn here only give the list its ten slots. The loop below overwrites every
        ' one of them.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        For i = 9 To 0 Step -1

            LaListeDesQuestionDroite(i) = Utility.FindDizaineSup(LaListeDesQuestionGauche(i))
            ' The answer is the tens target minus the number. For example, 16 + ? = 20 stores 4.
            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
        Next

        Dim i_Questions As Integer = 0
        ' Labels are filled in the order of TableLayoutPanel1.Controls, and controls that are not
        ' labels are skipped without using an index. More than ten labels would index past the
        ' ten-item lists.
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ' FormatNumber is called with no decimals and digit grouping on, so large values
                ' get the current culture's group separator. Under a French culture, 1000 shows as
                ' 1 000.
                ctrlQuestions.Text = FormatNumber(LaListeDesQuestionGauche(i_Questions), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " _
                    & FormatNumber(LaListeDesQuestionDroite(i_Questions), 0, TriState.True, TriState.False, TriState.True).ToString 'Permet le formatage des nombres.
                i_Questions += 1
            End If
        Next

        ' Input focus goes to ExtendedTextbox1 only once all the labels hold the new questions.
        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub C2ca09fToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ca09fToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca09f"
        sConsigne = sIdExo & vbNewLine & "Calculer des compléments du type : 20 pour aller à 27 ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        ' Order matters here. The drawn number is saved as the answer before its slot is
        ' overwritten with the total. For example, 2 and 7 become 20 and 7, the answer stored is
        ' 7, and the label reads 20 + ? = 27.
        For i = 9 To 0 Step -1
            ' This turns the drawn number into whole tens. For example, 2 becomes 20.
            LaListeDesQuestionGauche(i) *= 10
            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i))
            LaListeDesQuestionDroite(i) = LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " + ? = " & LaListeDesQuestionDroite(i_Questions).ToString
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub C2ca09gToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ca09gToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca09g"
        sConsigne = sIdExo & vbNewLine & "Calculer des compléments du type : 200 pour aller à 237 ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)

        ' Same order rule as the tens version: the answer is saved before the slot becomes the
        ' total. For example, 2 and 37 become 200 + ? = 237 with answer 37. A drawn 0 gives 0 + ?
        ' = 37.
        For i = 9 To 0 Step -1
            ' This turns the drawn digit into whole hundreds. For example, 2 becomes 200.
            LaListeDesQuestionGauche(i) *= 100
            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i))
            LaListeDesQuestionDroite(i) = LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " + ? = " & LaListeDesQuestionDroite(i_Questions).ToString
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "Calculer des compléments"
    Private Sub De50À70IlYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles De50À70IlYAToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca06g"
        sConsigne = sIdExo & vbNewLine _
            & "Calculer les compléments du type : 50 pour aller à 70."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        For i = 9 To 0 Step -1
            ' The value drawn for this slot is passed as the first argument and then replaced by
            ' the result times 10. After this line and the next, both ends are whole tens.
            LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(LaListeDesQuestionDroite(i), 9) * 10
            LaListeDesQuestionGauche(i) *= 10
            ' Math.Abs keeps the answer positive whichever of the two tens is larger. For example,
            ' from 70 to 50 the stored answer is 20.
            LaListeDesSolutions.Add(Math.Abs(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i)))
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = "De " & LaListeDesQuestionGauche(i_Questions).ToString & _
                    " à " & LaListeDesQuestionDroite(i_Questions).ToString & ", il y a :"
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "Double et Moitié"
    Private Sub Double10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Double10ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca10a"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les doubles des nombres inférieurs à 10."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 10, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i = 9 To 0 Step -1
            ' The answer is twice the number. For example, 7 gives 14.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) * 2)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = "Le double de " & _
                    LaListeDesQuestionGauche(i_Questions).ToString & " ?"
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub Double1000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca11"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les doubles des nombres inférieurs à 1 000."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = True

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        ' Redéfini les maximum à 1 000 au maximum.
        If max > 1000 Then
            MessageBox.Show("Le maximum autorisé est 1 000.", "Correction des bornes", MessageBoxButtons.OK)
            max = 1000
            ' The text is written with a space so it matches the grouped format used on the
            ' question labels.
            Me.ExtendedTextboxMax.Text = "1 000"
        End If

        ' This method does not read ExtendedTextboxMin or ExtendedTextboxMax. It uses whatever min
        ' and max already hold, with max clamped just above.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i = 9 To 0 Step -1
            ' The answer is twice the number. For example, 350 gives 700.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) * 2)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = "Le double de " & _
                    FormatNumber(LaListeDesQuestionGauche(i_Questions), 0, TriState.True, TriState.False, TriState.True).ToString & " ?" 'Permet le formatage des nombres.
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub TableDu2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableDu2ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca11"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les tables de multiplication par 2."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(1, 10, True, "*", 2, 2, False, 1)

    End Sub

    Private Sub TableX5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableX5ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca12"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les tables de multiplication par 5."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(1, 10, True, "*", 5, 5, False, 1)

    End Sub

    Private Sub MultiplieToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplieToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca13"
        sConsigne = sIdExo & vbNewLine _
            & "Multiplier par 10."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(1, 10, True, "*", 10, 10, False, 1)

    End Sub

    Private Sub MultiplierPar100ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplierPar100ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca14"
        sConsigne = sIdExo & vbNewLine _
            & "Multiplier par 100."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(1, 10, True, "*", 100, 100, False, 1)

    End Sub

    Private Sub Moitié10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Moitié10ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca10b"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les moitiés des nombres inférieurs à 10."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(2, 20, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i = 9 To 0 Step -1
            ' The numbers are drawn even, so each half is whole, which fits NbDigitsInDecimalPart
            ' = 0. The / operator gives a Double, which matches LaListeDesSolutions. For example,
            ' 18 gives 9.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / 2)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = "La moitié de " & _
                    LaListeDesQuestionGauche(i_Questions).ToString & " ?"
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub Moitié100ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca11"
        sConsigne = sIdExo & vbNewLine _
            & "Connaître les moitiés des nombres inférieurs à 100."

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(2, 100, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i = 9 To 0 Step -1
            ' Even numbers keep every half whole. For example, 74 gives 37.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / 2)
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = "La moitié de " & _
                    LaListeDesQuestionGauche(i_Questions).ToString & " ?"
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "Addition et soustraction de nombres à 1 chiffre"
    Private Sub Ajouter7À98ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter7À98ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr01a"
        sConsigne = sIdExo & vbNewLine _
            & "Ajouter un nombre à un chiffre à un nombre inférieur à 100." & vbNewLine _
            & "98 + 7 = ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises.

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(1, 100, True, "+", 0, 9, False, 1)

    End Sub

    Private Sub Ajouter5À236ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter5À236ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr01b"
        sConsigne = sIdExo & vbNewLine _
            & "Ajouter un nombre à un chiffre à un nombre compris entre 100 et 1 000." & vbNewLine _
            & "498 + 7 = ?"

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises.

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(100, 1000, True, "+", 0, 9, False, 1)

    End Sub

    Private Sub Enlever7à98ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enlever7à98ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr01c"
        sConsigne = sIdExo & vbNewLine _
            & "Retrancher un nombre à un chiffre à un nombre inférieur à 100." & vbNewLine _
            & "98 - 7 = ?"

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises.

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(10, 100, True, "-", 0, 9, False, 1)

    End Sub

    Private Sub Enlever5à236ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enlever5à236ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr01d"
        sConsigne = sIdExo & vbNewLine _
            & "Retrancher un nombre à un chiffre à un nombre compris entre 100 et 1 000." & vbNewLine _
            & "948 - 9 = ?"

        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises.

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        CalculerPairQuestionReponse(100, 1000, True, "-", 0, 9, False, 1)

    End Sub
#End Region

#Region "Additionner et retrancher des dizaines entières"
    Private Sub C2cr02aToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2cr02aToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02a"
        sConsigne = sIdExo & vbNewLine _
            & "Ajouter un nombre entier de dizaines à un nombre de 2 chiffres." & vbNewLine _
            & "98 + 70 = ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.


        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        For i = 9 To 0 Step -1
            ' This turns each drawn digit into whole tens. For example, 7 becomes 70, and 0 gives
            ' a question that adds 0.
            LaListeDesQuestionDroite(i) *= 10
            ' The answer is the plain sum. For example, 98 + 70 stores 168.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " + " & LaListeDesQuestionDroite(i_Questions).ToString & " ="
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub C2cr02bToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2cr02bToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02b"
        sConsigne = sIdExo & vbNewLine _
            & "Retrancher un nombre entier de dizaines à un nombre de 2 chiffres." & vbNewLine _
            & " 57 - 30 = ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        For i = 9 To 0 Step -1
            ' The digit becomes whole tens before it is compared with the number.
            LaListeDesQuestionDroite(i) *= 10
            If LaListeDesQuestionGauche(i) < LaListeDesQuestionDroite(i) Then
                ' This lowers the tens until they are strictly below the two-digit number, so the
                ' difference stays positive. For example, 34 with 70 steps through 60, 50, 40, 30,
                ' giving 34 - 30 = 4. When both are equal, such as 30 and 30, the If is false and
                ' the answer is 0.
                While LaListeDesQuestionGauche(i) <= LaListeDesQuestionDroite(i)
                    LaListeDesQuestionDroite(i) -= 10
                End While
            End If
            ' This difference is never negative after the lowering loop above.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " - " & LaListeDesQuestionDroite(i_Questions).ToString & " ="
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub C2cr02cToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2cr02cToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02c"
        sConsigne = sIdExo & vbNewLine _
            & "Ajouter un nombre entier de dizaines à un nombre de 3 chiffres." & vbNewLine _
            & "256 + 20 = ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 991, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        For i = 9 To 0 Step -1
            LaListeDesQuestionDroite(i) *= 10
            ' The sum can go past 1 000 when the number is near the top of its range. For example,
            ' 991 + 90 gives 1081.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " + " & LaListeDesQuestionDroite(i_Questions).ToString & " ="
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub

    Private Sub C2cr02dToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2cr02dToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2cr02d"
        sConsigne = sIdExo & vbNewLine _
            & "Retrancher un nombre entier de dizaines à un nombre de 3 chiffres." & vbNewLine _
            & "256 - 20 = ?"
        LabelArdoise.Text = sConsigne

        'Contrôle des bornes et mise à jour des Minimum et maximum
        MinMaxEnabled = False

        Nettoyer() 'Enleve les réponses bonnes et mauvaises dans le presse-papier

        NbDigitsInDecimalPart = 0 ' Le nombre de chiffres après la virgule à 0 interdit la virgule.

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 1000, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        For i = 9 To 0 Step -1
            LaListeDesQuestionDroite(i) *= 10
            If LaListeDesQuestionGauche(i) < LaListeDesQuestionDroite(i) Then
                ' Same lowering rule as the two-digit version: when the tens exceed the number,
                ' they step down by 10 until they are strictly below it.
                While LaListeDesQuestionGauche(i) <= LaListeDesQuestionDroite(i)
                    LaListeDesQuestionDroite(i) -= 10
                End While
            End If
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next

        Dim i_Questions As Integer = 0
        For Each ctrlQuestions As Control In TableLayoutPanel1.Controls
            If TypeOf ctrlQuestions Is Label Then
                ctrlQuestions.Text = LaListeDesQuestionGauche(i_Questions).ToString & " - " & LaListeDesQuestionDroite(i_Questions).ToString & " ="
                i_Questions += 1
            End If
        Next

        Me.ExtendedTextbox1.Focus()

    End Sub
#End Region

#End Region

End Class
