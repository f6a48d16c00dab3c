' Builds ten-question arithmetic drills on the main form. Each menu handler stores its menu item,
' shows an exercise id and instruction on LabelArdoise, and clears the form with Nettoyer. It then
' clamps min and max, fills LaListeDesQuestionGauche (and LaListeDesQuestionDroite for the factor
' drill), appends answers to LaListeDesSolutions and writes one question into each Label of
' TableLayoutPanel1. CalculerPairQuestionReponse does the same work for any sign and three
' question layouts, driven by its parameters instead of the min and max fields. All of these share
' the form-level lists, so questions must exist before answers and labels are built. Answers are
' appended from index 9 down to 0 while labels are filled from index 0 upward, so answer k belongs
' to question 9 - k.
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region " ---------------------------------------------------------------- Déclarations "

#End Region

#Region "---------------------------------------------------------------------------- Menu C3cr09"

    ''' <summary>
    ''' Multiplier par 50
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MultiplierPar50ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplierPar50ToolStripMenuItem.Click

        ' The clicked item is kept in MenuClique and ButtonGenerer is hooked to Menu_Click, so
        ' later clicks on that button also run Menu_Click.
        MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        ' The exercise id heads the instruction shown on LabelArdoise, followed by the general
        ' rule and a sample question, each on its own line.
        sIdExo = "C3cr09c"
        sConsigne = sIdExo & ControlChars.NewLine & "Multiplier et diviser par 5, par 20, par 50." & ControlChars.NewLine & "13 x 50 = ?"
        LabelArdoise.Text = sConsigne

        ' Bounds are enabled and Nettoyer runs before any list is filled or any label is written,
        ' and NbDigitsInDecimalPart is set to 0 for this whole-number drill.
        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        ' A maximum above 999 replaces both bounds with the fixed range 800 to 999, in the fields
        ' and in the text boxes together, so what is shown matches what is used.
        If max > 999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"
            max = 999
            ExtendedTextboxMin.Text = "800"
            min = 800
        End If

        ' Ten left-hand numbers are drawn between min and max, with uniqueness requested.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ' Unless CheckBoxMixTables is checked, Sort then Reverse leaves the list in descending
        ' order, e.g. 812, 975, 880 becomes 975, 880, 812.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        ' Answers are appended from the last question to the first, so LaListeDesSolutions(0)
        ' belongs to question 9; with 13 at index 9 the first answer added is 650. Add appends, so
        ' any entries already in the list would shift this pairing.
        For i As Integer = 9 To 0 Step -1
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) * 50)
        Next

        ' j advances only on Label controls, in TableLayoutPanel1.Controls order, so the panel may
        ' hold at most ten labels before LaListeDesQuestionGauche(j) runs out of range; other
        ' controls are skipped without using a question.
        Dim j As Integer = 0
        For Each ctrl As System.Windows.Forms.Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' "#,##0.###" groups thousands and shows no decimals for whole numbers, e.g. 13
                ' gives "13 x 50 = ".
                ctrl.Text = Format(LaListeDesQuestionGauche(j), "#,##0.###") & " x 50 = "
                j = j + 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Diviser par 5
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DiviserPar5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiviserPar5ToolStripMenuItem.Click

        MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr09d"
        sConsigne = sIdExo & ControlChars.NewLine & "Multiplier et diviser par 5, par 20, par 50." & ControlChars.NewLine & "115 ÷ 5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        ' A minimum under 5 resets the range to 5 to 55, the same range used below when the gap
        ' check fails.
        If min < 5 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 5.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "55"
            max = 55
            ExtendedTextboxMin.Text = "5"
            min = 5
        End If

        ' IsEcartSuffisantEntreMinEtMax(50) chooses between the current bounds and the fallback 5
        ' to 55; either way the ten numbers come from Utility.GenArrayNbresEntiersMultipleDeCinq
        ' with uniqueness requested.
        If IsEcartSuffisantEntreMinEtMax(50) Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 50." & ControlChars.NewLine & _
                "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "5"
            min = 5
            ExtendedTextboxMax.Text = "55"
            max = 55
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        End If

        ' Same descending order as the other drills unless CheckBoxMixTables is checked.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1
            ' VB's / is floating-point division, so each answer is a Double, e.g. 115 / 5 gives
            ' 23; answers again run from index 9 down to 0.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) / 5)
        Next

        Dim j As Integer = 0
        For Each ctrl As System.Windows.Forms.Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' Each label gets the grouped number followed by " ÷ 5 = ", taking questions from
                ' index 0 upward.
                ctrl.Text = Format(LaListeDesQuestionGauche(j), "#,##0.###") & " ÷ 5 = "
                j = j + 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Diviser par 20
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DiviserPar20ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiviserPar20ToolStripMenuItem.Click

        MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr09e"
        sConsigne = sIdExo & ControlChars.NewLine & "Multiplier et diviser par 5, par 20, par 50." & ControlChars.NewLine & "115 ÷ 5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        ' A minimum under 20 resets the range to 20 to 220; if the gap test with 200 still fails,
        ' the fallback below is 20 to 255 instead.
        If min < 20 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 20.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "220"
            max = 220
            ExtendedTextboxMin.Text = "20"
            min = 20
        End If

        ' The current bounds are used only when IsEcartSuffisantEntreMinEtMax(200) accepts them;
        ' otherwise both fields and text boxes are reset before
        ' Utility.GenArrayNbresEntiersMultipleDeVingt is called.
        If IsEcartSuffisantEntreMinEtMax(200) Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeVingt(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 200." & ControlChars.NewLine & _
                "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "20"
            min = 20
            ExtendedTextboxMax.Text = "255"
            max = 255
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeVingt(min, max, 10, True)
        End If

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For i As Integer = 9 To 0 Step -1
           ' Answers are Doubles from floating-point division, e.g. 240 / 20 gives 12, appended
           ' from index 9 down to 0.
           LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) / 20)
        Next

        Dim j As Integer = 0
        For Each ctrl As System.Windows.Forms.Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' Labels read the grouped number then " ÷ 20 = ", in Controls order.
                ctrl.Text = Format(LaListeDesQuestionGauche(j), "#,##0.###") & " ÷ 20 = "
                j = j + 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub


    ''' <summary>
    ''' Diviser par 50
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DiviserPar50ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiviserPar50ToolStripMenuItem.Click

        MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr09f"
        sConsigne = sIdExo & ControlChars.NewLine & "Multiplier et diviser par 5, par 20, par 50." & ControlChars.NewLine & "115 ÷ 5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Réglage des bornes - - - - - - - - - - - - - - -
        If min < 50 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 50.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "550"
            max = 550
            ExtendedTextboxMin.Text = "50"
            min = 50
        End If

        ' Same pattern with larger limits: a minimum under 50 resets to 50 to 550, and when the
        ' gap test with 500 fails the range becomes 50 to 555 before
        ' Utility.GenArrayNbresEntiersMultipleDeCinquante runs.
        If IsEcartSuffisantEntreMinEtMax(500) Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinquante(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 500." & ControlChars.NewLine & _
                "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "50"
            min = 50
            ExtendedTextboxMax.Text = "555"
            max = 555
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinquante(min, max, 10, True)
        End If

        ' Descending order unless CheckBoxMixTables is checked.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Calcul des solutions - - - - - - - - - - - - - - - -
        For i As Integer = 9 To 0 Step -1
            ' e.g. 550 / 50 gives 11, stored as a Double.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(i) / 50)
        Next

        'Affichage des questions - - - - - - - - - - - - - - - - -
        Dim j As Integer = 0
        For Each ctrl As System.Windows.Forms.Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' Labels read the grouped number then " ÷ 50 = ".
                ctrl.Text = Format(LaListeDesQuestionGauche(j), "#,##0.###") & " ÷ 50 = "
                j = j + 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

#End Region

#Region "Ces exo ne sont pas prévus pour un affichage en colonne. J'un dois toujours utiliser l'affichage en ligne."
    ''' <summary>
    ''' Multiplier un nombre par des nombres comme 11, 12, 9, 19, 21, 15, 25…
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MultiplierPar1112ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiplierPar1112ToolStripMenuItem.Click

        MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr10"
        sConsigne = sIdExo & ControlChars.NewLine & "Multiplier un nombre par des nombres comme 11, 12, 9, 19, 21, 15, 25…." & ControlChars.NewLine & "13 x 19 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()

        NbDigitsInDecimalPart = 0

        'Réglage des bornes - - - - - - - - - - - - - - -
        If max > 999 Then
            ' Same cap as the ×50 drill: a maximum above 999 resets the range to 800 to 999.
            MessageBox.Show("La borne supérieure doit faire au maximum 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"
            max = 999
            ExtendedTextboxMin.Text = "800"
            min = 800
        End If

        'Création des nombres G - - - - - - - - - - - - - - -
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ' Left-hand numbers are sorted descending unless CheckBoxMixTables is checked; the factors
        ' below are chosen after this, so sorting does not move them.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        'Création des nombres D - - - - - - - - - - - - - - - - - - -
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 100, 10, True)
        ' The right-hand list from GenArrayNbresEntiers(10, 100, ...) only supplies ten slots;
        ' each slot is then overwritten with one of these seven factors, picked by an index from
        ' GenNbreEntier(0, 6).
        Dim Tbl_Facteurs As New List(Of Integer)(New Integer() {11, 12, 9, 19, 21, 15, 25})
        For i As Integer = 9 To 0 Step -1
            ' A factor is chosen for each row separately, then G times that factor is appended in
            ' the same 9-to-0 order, e.g. 13 x 19 gives 247.
            LaListeDesQuestionDroite(i) = Tbl_Facteurs(Utility.GenNbreEntier(0, 6))
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) * LaListeDesQuestionDroite(i))
        Next

        'Affichage des questions - - - - - - - - - - - - - - - - -
        Dim j As Integer = 0
        For Each ctrl As System.Windows.Forms.Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' Only the left number goes through Format; the factor is concatenated as it
                ' stands, e.g. "13 x 19 =".
                ctrl.Text = Format(LaListeDesQuestionGauche(j), "#,##0.###") & _
                " x " & LaListeDesQuestionDroite(j) & " ="

                j = j + 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub
#End Region

#Region "---------------------------------------------------------------------------- Calcul Paires"

    ''' <summary>
    ''' Fills the shared question and answer lists from its parameters instead of min and max:
    ''' TypeQuest 1 asks G op D, 2 asks for the missing term in G op ? = D, and 3 is like 1 with G
    ''' multiplied by 10. Signe must be "+", "-", "*" or "/"; any other value adds no answers and
    ''' leaves the labels' text unchanged, and a TypeQuest outside 1 to 3 regenerates neither list.
    ''' </summary>
    Private Sub CalculerPairQuestionReponse( _
                                            ByVal LowG As Integer, _
                                            ByVal HighG As Integer, _
                                            ByVal UniqueG As Boolean, _
                                            ByVal Signe As String, _
                                            ByVal LowD As Integer, _
                                            ByVal HighD As Integer, _
                                            ByVal UniqueD As Boolean, _
                                            ByVal TypeQuest As Integer _
                                            )

        ' The caller's UniqueG and UniqueD are overwritten: uniqueness is requested only when High
        ' - Low is at least 9, e.g. LowG 2 and HighG 10 give 8, so repeats are allowed on that
        ' side.
        If (HighG - LowG) >= 9 Then UniqueG = True Else UniqueG = False
        If (HighD - LowD) >= 9 Then UniqueD = True Else UniqueD = False

        'Création des nombres G - - - - - - - - - - - - - - -
        Try
            ' TypeQuest 1 and 2 draw G the same way; 3 draws from LowG to HighG and multiplies
            ' each of the ten values by 10, e.g. 7 becomes 70.
            Select Case TypeQuest
                Case 1
                    LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(LowG, HighG, 10, UniqueG)
                Case 2
                    LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(LowG, HighG, 10, UniqueG)
                Case 3
                    LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(LowG, HighG, 10, UniqueG)
                    For i As Integer = 0 To 9 Step 1
                        LaListeDesQuestionGauche.Item(i) = LaListeDesQuestionGauche.Item(i) * 10
                    Next
            End Select

            ' Descending order unless CheckBoxMixTables is checked; for TypeQuest 2 the swaps
            ' below can break this order again.
            If Not CheckBoxMixTables.Checked Then
                LaListeDesQuestionGauche.Sort()
                LaListeDesQuestionGauche.Reverse()
            End If

        Catch ex As ApplicationException
            ' Only ApplicationException is caught; after the message the method carries on with
            ' whatever LaListeDesQuestionGauche held before.
            MessageBox.Show("Problème avec la création des nombres G", "ERREUR!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


        'Création des nombres D - - - - - - - - - - - - - - - - - - -
        Try
            ' D is built after G because TypeQuest 2 compares each D with the G at the same index.
            Select Case TypeQuest
                Case 1
                    LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(LowD, HighD, 10, UniqueD)

                Case 2
                    LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(LowD, HighD, 10, UniqueD)
                    'La partie Droite doit forcément être plus grande (G + ? = D),
                    'ou plus petite dans le cas d'une soustraction (G - ? = D)
                    For i As Integer = 0 To 9
                        ' For any sign but "-" the pair goes to SwapDandG when D <= G, so D ends
                        ' up the larger; for "-" the Xor flips the test and the swap happens when
                        ' D > G. E.g. "+" with G 15, D 7 gives G 7, D 15, shown as 7 + ? = 15;
                        ' equal values leave a missing term of 0.
                        If (LaListeDesQuestionDroite(i) <= LaListeDesQuestionGauche(i)) Xor (Signe = "-") Then
                            SwapDandG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i))
                        End If
                    Next
                Case 3
                    LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(LowD, HighD, 10, UniqueD)

            End Select
        Catch ex As ApplicationException
            ' As for G, only ApplicationException is caught, and the answers below use whatever D
            ' list is then in place.
            MessageBox.Show("Problème avec la création des nombres D", "ERREUR!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Calcul des solutions - - - - - - - - - - - - - - - -
        Select Case TypeQuest
            ' TypeQuest 1 answers G op D directly; every loop appends from index 9 down to 0, as
            ' in the menu handlers.
            Case 1
                Select Case Signe
                    Case "+"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
                        Next

                    Case "-"
                        For i As Integer = 9 To 0 Step -1
                            ' For "-" the answer is the larger value minus the smaller, so it is
                            ' never negative, e.g. G 4 and D 9 give 5.
                            If LaListeDesQuestionGauche(i) > LaListeDesQuestionDroite(i) Then
                                LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))

                            Else
                                LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
                            End If
                        Next
                    Case "*"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) * LaListeDesQuestionGauche(i))
                        Next

                    Case "/"
                        For i As Integer = 9 To 0 Step -1
                            ' / between integers yields a Double, e.g. 7 / 2 gives 3.5.
                            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))
                        Next
                End Select

            ' TypeQuest 2 answers the missing term: "+" gives D - G (7 + ? = 15 gives 8), "-"
            ' gives G - D (15 - ? = 7 gives 8), "*" gives D / G (4 x ? = 20 gives 5) and "/" gives
            ' G / D (20 ÷ ? = 4 gives 5).
            Case 2
                Select Case Signe
                    Case "+"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
                        Next
                    Case "-"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
                        Next
                    Case "*"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) / LaListeDesQuestionGauche(i))
                        Next
                    Case "/"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))
                        Next
                End Select
            ' TypeQuest 3 works on the scaled G, and "-" keeps G - D without reordering, e.g. G 70
            ' and D 8 give 62.
            Case 3
                Select Case Signe
                    Case "+"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
                        Next

                    Case "-"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
                        Next

                    Case "*"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) * LaListeDesQuestionGauche(i))
                        Next

                    Case "/"
                        For i As Integer = 9 To 0 Step -1
                            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) / LaListeDesQuestionDroite(i))
                        Next
                End Select
        End Select


        'Affichage des questions - - - - - - - - - - - - - - - - -
        Dim j As Integer = 0
        ' j counts Label controls only, so at most ten labels may sit in TableLayoutPanel1, and
        ' each gets the pair at index j.
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                Select Case TypeQuest
                    Case 1
                        Select Case Signe
                            Case "+"
                                ' FormatNumber with 0 decimals, a leading digit, no parentheses
                                ' for negatives and digit grouping, e.g. 1250 becomes 1,250 where
                                ' the culture groups with a comma.
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " + " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " ="

                            Case "-"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " - " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ="

                            Case "*"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " x " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " ="

                            Case "/"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ÷ " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ="

                        End Select
                    ' TypeQuest 2 shows the unknown as "?" and places D after the equals sign,
                    ' e.g. "7 + ? = 15".
                    Case 2
                        Select Case Signe
                            Case "+"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " + " & _
                                 "?" & _
                                 " = " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString

                            Case "-"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " - " & _
                                "?" & _
                                " = " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString

                            Case "*"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " x " & _
                                 "?" & _
                                 " = " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString

                            Case "/"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ÷ " & _
                                "?" & _
                                " = " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString

                        End Select
                    ' TypeQuest 3 uses the same "G op D =" layout as TypeQuest 1, with G already
                    ' multiplied by 10, e.g. "70 - 8 =".
                    Case 3
                        Select Case Signe
                            Case "+"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " + " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " ="

                            Case "-"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " - " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ="

                            Case "*"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " x " & _
                                 FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                 " ="

                            Case "/"
                                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ÷ " & _
                                FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True).ToString & _
                                " ="

                        End Select
                End Select
                ' j advances for every Label, even when TypeQuest or Signe matched no case and the
                ' label kept its previous text.
                j = j + 1
            End If
        Next
        ' Focus goes to ExtendedTextbox1 so typing starts there once the questions are shown.
        ExtendedTextbox1.Focus()
    End Sub
#End Region

End Class
