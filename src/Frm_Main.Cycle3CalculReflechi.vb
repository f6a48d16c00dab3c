' Builds the menu-driven mental-arithmetic exercises: sums and differences of integers and
' decimals, complements to the next whole number, doubles, halves, quadruples, quarters, and
' products by 5 and 20. Each handler follows the same path. It stores the clicked item in
' MenuClique, routes Generate button clicks to Menu_Click and shows the exercise code and
' instruction on the slate label. It then calls Nettoyer and corrects the shared min and max
' fields, rewriting their text boxes and warning with a message box, before drawing ten questions.
' Terms go into form-wide or local lists, answers go into LaListeDesSolutions, and the Labels of
' TableLayoutPanel1 receive the question text in control order. Focus then moves to
' ExtendedTextbox1 so the first answer can be typed at once.
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Variables Globales"
#End Region


#Region "Calcul : Addition, soustraction, décimal, complément"

    ''' <summary>
    ''' Sum of two-digit integers whose terms both come from the user bounds; with the fallback
    ''' range 88–99, a pair could be 97 + 89 with answer 186.
    ''' </summary>
    Private Sub SommeDentiersÀ2ChiffresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SommeDentiersÀ2ChiffresToolStripMenuItem.Click
        ' The cast relies on the sender being a ToolStripItem, which holds for the menu item named
        ' in Handles.
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        ' The menu item's text becomes the heading label, and the Generate button is made visible.
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        ' The exercise code is also the first line of the instruction shown on the slate.
        sIdExo = "C3cr03a"
        sConsigne = sIdExo & vbCrLf & "Calculer des sommes de nombres entiers de 2 chiffres (ou dont le calcul peut s’y ramener)." & vbCrLf & "Exemples : 78 + 45, 88 + 37 etc..." & vbCrLf & "Remarque :  Additions avec retenues possibles."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' A maximum above 99 would give three-digit terms, so both bounds are forced to 88–99. The
        ' text boxes are rewritten too, so the display matches the fields. The minimum itself is
        ' not checked in this exercise.
        If max > 99 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 99.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "99"
            max = 99
            ExtendedTextboxMin.Text = "88"
            min = 88
        End If

        ' Génération des termes à additionner
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Unless mixing is checked, the left terms are sorted ascending and then reversed, so the
        ' labels list them from largest to smallest, e.g. 99, 97, 95.
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Right terms are drawn separately and left unsorted, so each left term meets a random
        ' partner.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' Calcul de la somme
        For intI As Integer = 9 To 0 Step -1
            ' The loop runs from the last pair down to the first, so answers are appended in
            ' reverse question order: the first entry of LaListeDesSolutions is the sum of pair 9.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) + LaListeDesQuestionDroite(intI))
        Next

        Dim intIndice As Integer = 0
        ' Only Label children receive text and only they advance the index, so other controls in
        ' the panel are skipped. The panel can hold at most ten labels because each list has ten
        ' entries.
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' FormatNumber with 0 decimals, no parentheses for negatives and digit grouping
                ' gives each term as an integer string, so the label reads like '97 + 89 ='.
                child.Text = FormatNumber(LaListeDesQuestionGauche(intIndice), 0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(intIndice), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Difference of two-digit integers that never goes negative, because each subtracted term is
    ''' drawn no higher than its left term.
    ''' </summary>
    Private Sub DifférenceDentiersÀ2ChiffresToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DifférenceDentiersÀ2ChiffresToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr03b"
        sConsigne = sIdExo & vbCrLf & "Calculer des différences de nombres entiers de 2 chiffres (ou dont le calcul peut s’y ramener)." & vbCrLf & "Exemples : 78 - 45, 80 - 63 etc..." & vbCrLf & "Remarque :  Soustractions avec retenues possibles."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' Same 88–99 fallback as the sum exercise when the maximum exceeds 99.
        If max > 99 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 99.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "99"
            max = 99
            ExtendedTextboxMin.Text = "88"
            min = 88
        End If

        ' Génération des termes à soustraire
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' This call only provides a ten-entry list; the loop below replaces every entry by index.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        ' Calcul de la differnece
        For intI As Integer = 9 To 0 Step -1
            ' The right term is drawn between min and the left term. For example, left 95 with min
            ' 88 can give 90, so the difference 5 lies between 0 and max − min.
            LaListeDesQuestionDroite(intI) = Utility.GenNbreEntier(min, LaListeDesQuestionGauche(intI))
            ' Answers are appended from pair 9 down to pair 0, as in the sum exercise.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) - LaListeDesQuestionDroite(intI))
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' Labels read like '95 - 90 =' and start from pair 0.
                child.Text = FormatNumber(LaListeDesQuestionGauche(intIndice), 0, TriState.True, TriState.False, TriState.True).ToString & " - " & FormatNumber(LaListeDesQuestionDroite(intIndice), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sum of decimals: integers are scaled down by a random power of ten, so each term gets its
    ''' own number of decimal places before the two are added.
    ''' </summary>
    Private Sub SommeDeDécimauxToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SommeDeDécimauxToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr04a"
        sConsigne = sIdExo & vbCrLf & "Calculer des sommes de nombres décimaux dans des cas simples." & vbCrLf & "27,4 + 17,5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 3

        Dim ListDec1 As New List(Of Double)
        Dim ListDec2 As New List(Of Double)

        ' Left integers come from the bounds, capped at 999 with a fallback of 888–999, before
        ' they are scaled.
        If max > 999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "999"
            max = 999
            ExtendedTextboxMin.Text = "888"
            min = 888
        End If
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        ' This list only provides ten slots; the loop below overwrites each entry with a scaled
        ' left term.
        ListDec1 = Utility.GenArrayNbresDeci(15, 99, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            ListDec1.Sort()
            ListDec1.Reverse()
        End If

        ' Right integers always come from 150–999, whatever the user bounds are.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(150, 999, 10, True)
        ListDec2 = Utility.GenArrayNbresDeci(15, 99, 10, True)
        ' Calcul de la somme
        For intI As Integer = 9 To 0 Step -1
            ' Dividing by 10 raised to an exponent from GenNbreEntier(1, 3) places the decimal
            ' point: 274 gives 27.4, 2.74 or 0.274.
            ListDec1(intI) = LaListeDesQuestionGauche(intI) / (10 ^ Utility.GenNbreEntier(1, 3))
            ' The right term gets its own exponent, so the two terms can differ in decimal places,
            ' e.g. 27.4 + 1.75.
            ListDec2(intI) = LaListeDesQuestionDroite(intI) / (10 ^ Utility.GenNbreEntier(1, 3))
            ' Answers are appended from pair 9 down to pair 0, so the first solution belongs to
            ' the last pair.
            LaListeDesSolutions.Add(ListDec1(intI) + ListDec2(intI))
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' '#,##0.###' groups thousands and shows up to three decimals without trailing
                ' zeros, so 27.40 prints as 27.4 and 0.274 keeps its leading zero.
                child.Text = Format(ListDec1(intIndice), "#,##0.###") & " + " & Format(ListDec2(intIndice), "#,##0.###") & " ="
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Builds each decimal difference backwards. A subtracted term and an answer are drawn and
    ''' rounded, and the left term is their sum, so every difference equals its stored answer
    ''' exactly as drawn.
    ''' </summary>
    Private Sub DifférenceDeDécimauxToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DifférenceDeDécimauxToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr04b"
        sConsigne = sIdExo & vbCrLf & "Calculer des différences de nombres décimaux dans des cas simples." & vbCrLf & "247,4 - 17,5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 3

        ' Bounds are capped at 99 and kept at 1 or more. A maximum above 99 resets the range to
        ' 1–99, and a minimum below 1 resets it to 1–11.
        If max > 99 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 99.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "99"
            max = 99
            ExtendedTextboxMin.Text = "1"
            min = 1
        End If

        If min < 1 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 1.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "11"
            max = 11
            ExtendedTextboxMin.Text = "1"
            min = 1
        End If

        Dim ListDec2 As New List(Of Double)
        ListDec2 = Utility.GenArrayNbresDeci(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            ListDec2.Sort()
            ListDec2.Reverse()
        End If

        Dim ListDec1 As New List(Of Double)
        ' The subtracted terms are drawn from the corrected bounds.
        ListDec1 = Utility.GenArrayNbresDeci(min, max, 10, True)
        ' Calcul de la difference

        LaListeDesSolutions = Utility.GenArrayNbresDeci(min, max, 10, True)

        ' The subtracted term and the answer are each rounded to their own random count of
        ' decimals by formatting and converting back with CDbl.
        For intI As Integer = 9 To 0 Step -1
            ' For example, 12.3456 formatted with 2 decimals becomes 12.35.
            ListDec1(intI) = CDbl(FormatNumber(ListDec1(intI), Utility.GenNbreEntier(1, 3), TriState.True, TriState.False, TriState.True))
            ' Answers are overwritten in place here, so each solution stays at the index of its
            ' own pair rather than being appended in reverse.
            LaListeDesSolutions(intI) = CDbl(FormatNumber(LaListeDesSolutions(intI), Utility.GenNbreEntier(1, 3), TriState.True, TriState.False, TriState.True))
            ' The left term is the subtracted term plus the answer, e.g. 12.35 + 7.9 = 20.25, so
            ' the question 20.25 − 12.35 has the answer 7.9 at the same index.
            ListDec2(intI) = ListDec1(intI) + LaListeDesSolutions(intI)
        Next

        ' The index starts at 9 and counts down, so the first label shows pair 9 and the last
        ' label shows pair 0.
        Dim intIndice As Integer = 9
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                child.Text = Format(ListDec2(intIndice), "#,##0.###") & " - " & Format(ListDec1(intIndice), "#,##0.###") & " ="
                intIndice -= 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Complement of a two-decimal number to the next whole number. The value is rounded to two
    ''' places, its integer part plus one becomes the target, and the answer is the gap between
    ''' them.
    ''' </summary>
    Private Sub C3cr05ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles C3cr05ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr05"
        sConsigne = sIdExo & vbCrLf & "Calculer le complément d’un nombre décimal ayant deux chiffres après le virgule au nombre entier immédiatement supérieur." & vbCrLf & "7,12 + ? = 8"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 2

        ' Same cap of 99 and floor of 1 as the decimal difference, with the same resets to 1–99 or
        ' 1–11.
        If max > 99 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 99.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "99"
            max = 99
            ExtendedTextboxMin.Text = "1"
            min = 1
        End If

        If min < 1 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 1.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "11"
            max = 11
            ExtendedTextboxMin.Text = "1"
            min = 1
        End If

        Dim ListDec2 As New List(Of Double)
        ListDec2 = Utility.GenArrayNbresDeci(min, max, 10, True)
        ' Unless mixing is checked, values are sorted descending. Because the labels read indexes
        ' 9 down to 0, they appear smallest first, and rounding later keeps that order.
        If Me.CheckBoxMixTables.Checked = False Then
            ListDec2.Sort()
            ListDec2.Reverse()
        End If

        ' Only gives ten answer slots; each one is replaced in the loop below.
        LaListeDesSolutions = Utility.GenArrayNbresDeci(min, max, 10, True)

        ' Also only supplies ten slots; each becomes the whole-number target of its pair.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(150, 999, 10, True)
        ' Calcul du complément
        For intI As Integer = 9 To 0 Step -1
            ' Rounds to two decimals, so 7.1249 becomes 7.12.
            ListDec2(intI) = CDbl(FormatNumber(ListDec2(intI), 2, TriState.True, TriState.False, TriState.True))
            ' Fix drops the fraction and one is added, so 7.12 gets the target 8. A value with no
            ' fraction, such as 7.00, also gets 8, and its answer is 1.
            LaListeDesQuestionDroite(intI) = CInt(Fix(ListDec2(intI)) + 1)
            ' The answer is the target minus the value, e.g. 8 − 7.12 = 0.88, stored at the pair's
            ' own index.
            LaListeDesSolutions(intI) = LaListeDesQuestionDroite(intI) - ListDec2(intI)
        Next

        Dim intIndice As Integer = 9
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' Labels read like '7.12 + ? = 8', from index 9 down to 0.
                child.Text = Format(ListDec2(intIndice), "#,##0.###") & " + ? = " & Format(LaListeDesQuestionDroite(intIndice), "#,##0.###")
                intIndice -= 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()

    End Sub
#End Region


#Region "Définir un nombre double, moitié"

    ''' <summary>
    ''' Doubles of integers from the bounds, which must lie between 2 and 5000; the answer is the
    ''' number times 2, so 37 gives 74.
    ''' </summary>
    Private Sub Double100ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Double100ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr07a"
        sConsigne = sIdExo & vbCrLf & "Calculer les doubles, moitiés des nombres entiers inférieurs à 100 (résultats entiers) ou de nombres plus grands, lorsque le calcul reste simple."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' A maximum above 5000 resets the range to 2–5000. The text box gets the grouped text '5
        ' 000' while the field gets the integer 5000.
        If max > 5000 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 5 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "5 000"
            max = 5000
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If

        ' A minimum below 2 resets the range to 2–100.
        If min < 2 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 2.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "100"
            max = 100
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If

        ' List of question
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Calcul du double
        For intI As Integer = 9 To 0 Step -1
            ' Answers are appended from pair 9 down to pair 0.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) * 2)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' The question reads like 'Le double de 37 ?'.
                child.Text = "Le double de " & Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " ?"
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Halves of numbers drawn by GenArrayNbresEntiersPairs, but only once
    ''' IsEcartSuffisantEntreMinEtMax(20) accepts the gap between the bounds.
    ''' </summary>
    Private Sub Moitié100ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Moitié100ToolStripMenuItem1.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr07b"
        sConsigne = sIdExo & vbCrLf & "Calculer les doubles, moitiés des nombres entiers inférieurs à 100 (résultats entiers) ou de nombres plus grands, lorsque le calcul reste simple."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' Same resets as the double exercise: above 5000 to 2–5000, below 2 to 2–100.
        If max > 5000 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 5 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "5 000"
            max = 5000
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If

        If min < 2 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 2.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "100"
            max = 100
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If

        ' List of question type | min | max | nbre de col | minmax enabled
        If IsEcartSuffisantEntreMinEtMax(20) = True Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(min, max, 10, True)
        Else
            ' When the gap check fails, the bounds become 2–22 and the list is drawn from that
            ' range; the message asks the user to raise the upper bound first.
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 20." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
            ExtendedTextboxMax.Text = "22"
            max = 22
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(min, max, 10, True)
        End If

        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Calcul
        For intI As Integer = 9 To 0 Step -1
            ' '/' yields a Double; for an even number such as 48 the half is the whole number 24.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) / 2)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                child.Text = "La moitié de " & Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " ?"
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Quadruples of integers whose bounds must lie between 4 and 5000, so 23 gives 92.
    ''' </summary>
    Private Sub QuadrupleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QuadrupleToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr08a"
        sConsigne = sIdExo & vbCrLf & "Calculer les quadruples, quarts des nombres entiers inférieurs à 100 (résultats entiers) ou de nombres plus grands, lorsque le calcul reste simple."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' A maximum above 5000 resets the range to 4–5000, and a minimum below 4 resets it to
        ' 4–100.
        If max > 5000 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 5 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "5 000"
            max = 5000
            ExtendedTextboxMin.Text = "4"
            min = 4
        End If

        If min < 4 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 4.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "100"
            max = 100
            ExtendedTextboxMin.Text = "4"
            min = 4
        End If

        ' List of question type | min | max | nbre de col | minmax enabled
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Calcul du quadruple
        For intI As Integer = 9 To 0 Step -1
            ' Answers are appended from pair 9 down to pair 0.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) * 4)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                child.Text = "Le quadruple de " & Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " ?"
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Quarters of numbers from GenArrayNbresEntiersMultipleDeQuatre. It uses the quadruple
    ''' exercise's bound rules plus a gap check of 40 through IsEcartSuffisantEntreMinEtMax.
    ''' </summary>
    Private Sub QuartToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QuartToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr08b"
        sConsigne = sIdExo & vbCrLf & "Calculer les quadruples, quarts des nombres entiers inférieurs à 100 (résultats entiers) ou de nombres plus grands, lorsque le calcul reste simple."
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        If max > 5000 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 5 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "5 000"
            max = 5000
            ExtendedTextboxMin.Text = "4"
            min = 4
        End If

        If min < 4 Then
            MessageBox.Show("La borne inférieure doit faire au minimum 4.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "100"
            max = 100
            ExtendedTextboxMin.Text = "4"
            min = 4
        End If

        ' List of question type | min | max | nbre de col | minmax enabled
        If IsEcartSuffisantEntreMinEtMax(40) = True Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeQuatre(min, max, 10, True)
        Else
            ' When the gap check fails, the bounds become 4–44 and the list is drawn from that
            ' range instead.
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 40." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "4"
            min = 4
            ExtendedTextboxMax.Text = "44"
            max = 44
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeQuatre(min, max, 10, True)
        End If
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For intI As Integer = 9 To 0 Step -1
            ' '/' gives a Double; for a multiple of four such as 52 the quarter is 13.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) / 4)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' The question reads like 'Le quart de 52 ?', listed largest first unless mixing
                ' is checked.
                child.Text = "Le quart de " & Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " ?"
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

#End Region

#Region "Calculer multiplication, division par 5, 20"

    ''' <summary>
    ''' Products by 5 of integers from the bounds, with the maximum capped at 9999 and a fallback of
    ''' 8000–9999; there is no lower-bound check.
    ''' </summary>
    Private Sub MultiplierPar5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MultiplierPar5ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr09a"
        sConsigne = sIdExo & vbCrLf & "Multiplier et diviser par 5, par 20, par 50." & vbCrLf & "13 x 5 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        If max > 9999 Then
            ' The text boxes take the grouped forms '9 999' and '8 000' while the fields get plain
            ' integers.
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        ' List of question type | min | max | nbre de col | minmax enabled
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For intI As Integer = 9 To 0 Step -1
            ' For example, 13 gives 65; answers are appended from pair 9 down to pair 0.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) * 5)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' The label reads like '13 x 5 = ' and starts from pair 0.
                child.Text = Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " x 5 = "
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as the product by 5, with a factor of 20, so 13 gives 260.
    ''' </summary>
    Private Sub MultiplierPar20ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MultiplierPar20ToolStripMenuItem.Click
        MenuClique = DirectCast(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click

        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True

        sIdExo = "C3cr09b"
        sConsigne = sIdExo & vbCrLf & "Multiplier et diviser par 5, par 20, par 50." & vbCrLf & "13 x 20 = ?"
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' A maximum above 9999 resets the range to 8000–9999, matching the product by 5.
        If max > 9999 Then
            MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMax.Text = "9 999"
            max = 9999
            ExtendedTextboxMin.Text = "8 000"
            min = 8000
        End If

        ' List of question type | min | max | nbre de col | minmax enabled
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Me.CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        For intI As Integer = 9 To 0 Step -1
            ' Answers are appended from pair 9 down to pair 0, so the first solution belongs to
            ' the last question.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(intI) * 20)
        Next

        Dim intIndice As Integer = 0
        For Each child As Control In Me.TableLayoutPanel1.Controls
            If TypeOf child Is Label Then
                ' The label reads like '13 x 20 = '.
                child.Text = Format(LaListeDesQuestionGauche(intIndice), "#,##0.###") & " x 20 = "
                intIndice += 1
            End If
        Next

        'Permettre à l'utilisateur d'écrire la réponse directement sans avoir à cliquer sur la zone de réponse.
        ExtendedTextbox1.Focus()
    End Sub

#End Region

End Class
