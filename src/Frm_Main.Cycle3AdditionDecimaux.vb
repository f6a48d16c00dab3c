' Builds the addition and subtraction drills of one cycle-3 menu group on the main form, using
' whole numbers, hundreds, thousands and one-decimal numbers. Each menu handler records its
' exercise id and instruction and calls Nettoyer. It then fills the shared lists
' LaListeDesQuestionGauche, LaListeDesQuestionDroite and LaListeDesSolutions and writes one
' question into each Label of TableLayoutPanel1. Two patterns recur: random operands combined
' arithmetically, or a fixed table of question texts and answers drawn in random order. In both,
' the first Label visited is paired with solution index 9 and the last with index 0, so the list
' order and the label loop must change together.
Imports System.Globalization
Imports System.Threading

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up exercise C3ca04g: ten sums of a whole number of hundreds and a number within the
    ''' bounds, for example 800 + 1 234 = 2 034.
    ''' </summary>
    Private Sub C3ca04gToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca04gToolStripMenuItem.Click
        ' Menu Addition - Ajouter un nombre entier (inférieur à dix) de centaines à un nombre quelconque, dans des cas avec retenue.
        MenuClique = sender
        ' Wires the Generate button to Menu_Click and keeps the clicked item in MenuClique; every
        ' menu handler in this class does the same before building its questions.
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04g"

        sConsigne = (sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de centaines à un nombre quelconque, dans des cas avec retenue." & vbNewLine & "800 + n = ?")
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True

        Nettoyer()

        NbDigitsInDecimalPart = 0
        ' Unlike the fixed-bound exercises below, this one reads min and max as they stand. A
        ' lower bound under 1 000 is replaced by the 1 000 to 2 000 range, in both the fields and
        ' the text boxes, before any operand is drawn.
        If min < 1000 Then
            MessageBox.Show("La borne inférieure doit faire au moins 1 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "1 000"
            min = 1000
            ExtendedTextboxMax.Text = "2 000"
            max = 2000
        End If

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        ' Sorting then reversing puts the digits in descending order when questions are not mixed.
        ' Doing it before the multiplication keeps that order, since scaling by 100 preserves it.
        ' Only the left list is ordered; the right one keeps its drawn order and is paired by
        ' index.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        ' Walks from index 9 down to 0, scaling each left digit in place and appending its sum.
        ' Add therefore stores the sum for pair 9 at solution index 0 and for pair 0 at index 9,
        ' which assumes the solution list is empty when the loop starts.
        Dim n As Integer = 9
        Do While (n >= 0)
            ' Création des centaines
            LaListeDesQuestionGauche(n) = LaListeDesQuestionGauche(n) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(n) + LaListeDesQuestionDroite(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        ' Fills each Label in the order TableLayoutPanel1.Controls yields them with pairs 0, 1, 2
        ' and so on. Other control types are skipped without advancing i, and each Label needs a
        ' pair at its index.
        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' FormatNumber with zero decimals, a leading digit, no parentheses for negatives
                ' and grouped digits gives culture-formatted text such as 1 234 under a French
                ' culture.
                ct.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Same construction as C3ca04g but with thousands: the digit is multiplied by 1 000 and the
    ''' lower bound must reach 10 000, for example 8 000 + 12 345 = 20 345.
    ''' </summary>
    Private Sub C3ca04hToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca04hToolStripMenuItem.Click
        ' Menu Addition - Ajouter un nombre entier (inférieur à dix) de milliers à un nombre quelconque, dans des cas avec retenue.
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04h"

        sConsigne = (sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de milliers à un nombre quelconque, dans des cas avec retenue." & vbNewLine & "8 000 + n = ?")
        LabelArdoise.Text = sConsigne

        MinMaxEnabled = True

        Nettoyer()

        NbDigitsInDecimalPart = 0
        ' A lower bound below 10 000 resets the range to 10 000 to 20 000, so the other operand
        ' has at least five digits.
        If min < 10000 Then
            MessageBox.Show("La borne inférieure doit faire au moins 10 000.", "Réglages des bornes", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "10 000"
            min = 10000
            ExtendedTextboxMax.Text = "20 000"
            max = 20000
        End If

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 9, 10, False)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            ' Créations des milliers
            LaListeDesQuestionGauche(n) = LaListeDesQuestionGauche(n) * 1000
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(n) + LaListeDesQuestionDroite(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ct.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up exercise C3ca07a from a fixed table of eleven questions on multiples of 25, shown in
    ''' random order; min and max play no part here.
    ''' </summary>
    Private Sub MultiplesDe25ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplesDe25ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca07a"

        sConsigne = (sIdExo & vbNewLine & "Connaître les relations additives entre multiples de 25 inférieurs à 100." & vbNewLine & "75 + ? = 100")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        ' Nettoyage des variables
        NbDigitsInDecimalPart = 0

        ' Tableau des opérations "en dur", associées à une solution
        Dim aAssociation(10, 10) As String
        ' Row k holds the question text in column 0 and its answer as text in column 1; only these
        ' two columns are used, and rows 0 to 10 are all filled.
        aAssociation(0, 0) = "25 + 25 ="
        aAssociation(0, 1) = "50"
        aAssociation(1, 0) = "25 + ? = 50"
        aAssociation(1, 1) = "25"
        aAssociation(2, 0) = "25 + 25 + 25 ="
        aAssociation(2, 1) = "75"
        aAssociation(3, 0) = "25 + 25 + 25 + 25 ="
        aAssociation(3, 1) = "100"
        aAssociation(4, 0) = "25 + 50 ="
        aAssociation(4, 1) = "75"
        aAssociation(5, 0) = "75 + 25 ="
        aAssociation(5, 1) = "100"
        aAssociation(6, 0) = "50 + 25 ="
        aAssociation(6, 1) = "75"
        aAssociation(7, 0) = "25 + ? = 100"
        aAssociation(7, 1) = "75"
        aAssociation(8, 0) = "25 + ? = 75"
        aAssociation(8, 1) = "50"
        aAssociation(9, 0) = "50 + 50 ="
        aAssociation(9, 1) = "100"
        aAssociation(10, 0) = "75 - ? = 50"
        aAssociation(10, 1) = "25"

        ' Création d'un tableau "random" avec autant d'entrées que de nombres à générer.
        ' (c'est ici qu'on lance le tirage au sort de l'ordre des questions)
        Dim lNombresRandoms As New List(Of Integer)
        ' Each drawn value is used directly as a row number of the table, so the bounds passed
        ' here must stay within rows 0 to 10.
        lNombresRandoms = Utility.GenArrayNbresEntiers(0, 10, 10, True)

        ' The decimals drawn here only give the solution list its length; the label loop below
        ' overwrites each index from 9 down to 0 with the table answer.
        LaListeDesSolutions = Utility.GenArrayNbresDeci(0, 10, 10, True)

        ' Counting down keeps the convention of the generated exercises, where the first Label
        ' visited gets its answer at index 9. For example, if lNombresRandoms(9) is 7, the first
        ' Label shows 25 + ? = 100 and LaListeDesSolutions(9) becomes 75.
        Dim i As Integer = 9

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ct.Text = aAssociation(lNombresRandoms(i), 0)
                ' CDbl reads the answer text; all answers in this table are whole numbers, so no
                ' decimal separator is involved.
                LaListeDesSolutions(i) = CDbl(aAssociation(lNombresRandoms(i), 1))
                i -= 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Same fixed-table exercise as C3ca07a, scaled to multiples of 250 (C3ca07b). Answers are
    ''' written as bare digits such as 1000 for CDbl, while question texts may show 1 000.
    ''' </summary>
    Private Sub MultiplesDe250ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiplesDe250ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca07b"

        sConsigne = (sIdExo & vbNewLine & "Connaître les relations additives entre multiples de 250 inférieurs à 1 000." & vbNewLine & "750 + ? = 1 000")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        ' Nettoyage des variables
        NbDigitsInDecimalPart = 0

        ' Tableau des opérations "en dur", associées à une solution
        Dim aAssociation(10, 10) As String
        aAssociation(0, 0) = "250 + 250 ="
        aAssociation(0, 1) = "500"
        aAssociation(1, 0) = "250 + ? = 500"
        aAssociation(1, 1) = "250"
        aAssociation(2, 0) = "250 + 250 + 250 ="
        aAssociation(2, 1) = "750"
        aAssociation(3, 0) = "250 + 250 + 250 + 250 ="
        aAssociation(3, 1) = "1000"
        aAssociation(4, 0) = "250 + 500 ="
        aAssociation(4, 1) = "750"
        aAssociation(5, 0) = "750 + 250 ="
        aAssociation(5, 1) = "1000"
        aAssociation(6, 0) = "500 + 250 ="
        aAssociation(6, 1) = "750"
        aAssociation(7, 0) = "250 + ? = 1 000"
        aAssociation(7, 1) = "750"
        aAssociation(8, 0) = "250 + ? = 750"
        aAssociation(8, 1) = "500"
        aAssociation(9, 0) = "500 + 500 = ?"
        aAssociation(9, 1) = "1000"
        aAssociation(10, 0) = "750 - ? = 500"
        aAssociation(10, 1) = "250"

        ' Création d'un tableau "random" avec autant d'entrées que de nombres à générer.
        ' (c'est ici qu'on lance le tirage au sort de l'ordre des questions)
        Dim lNombresRandoms As New List(Of Integer)
        lNombresRandoms = Utility.GenArrayNbresEntiers(0, 10, 10, True)

        LaListeDesSolutions = Utility.GenArrayNbresDeci(0, 10, 10, True)

        Dim i As Integer = 9

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ct.Text = aAssociation(lNombresRandoms(i), 0)
                LaListeDesSolutions(i) = CDbl(aAssociation(lNombresRandoms(i), 1))
                i -= 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca08a: a whole number drawn between the fixed bounds 150 and 999, plus a
    ''' one-decimal number made by dividing a drawn integer by 10, for example 450 + 7,2 = 457,2.
    ''' </summary>
    Private Sub C3ca08aToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca08aToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca08a"

        sConsigne = (sIdExo & vbNewLine & "Calculer certaines sommes de deux nombres décimaux (avec un chiffre après la virgule), en particulier ajouter un entier et un décimal." & vbNewLine & "45 + 7,2 = ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 1

        ' The bounds are forced to 150 and 999 and written back to the text boxes, replacing
        ' whatever was entered there.
        ExtendedTextboxMin.Text = "150"
        min = 150

        ExtendedTextboxMax.Text = "999"
        max = 999

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        ' Drawn with bounds 15 and 99 and later divided by 10, so the decimal operand lies around
        ' 1,5 to 9,9.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(15, 99, 10, False)

        Dim lQuestionDeci As New List(Of Double)

        ' Only sizes lQuestionDeci; the loop below replaces each index with the matching right
        ' value divided by 10.
        lQuestionDeci = Utility.GenArrayNbresDeci(min, max, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            ' The / operator yields a Double, so 72 becomes 7.2 rather than being truncated; the
            ' sum is appended in the same reversed order as the other exercises.
            lQuestionDeci(n) = LaListeDesQuestionDroite(n) / 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(n) + lQuestionDeci(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' The integer keeps grouped formatting, while the decimal uses the pattern
                ' #,##0.#, which shows at most one decimal digit with the culture's separator.
                ct.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + " & Format(lQuestionDeci(i), "#,##0.#") & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca08b: two one-decimal numbers, each a drawn integer with bounds 150 and 999
    ''' divided by 10, for example 27,4 + 17,5 = 44,9.
    ''' </summary>
    Private Sub C3ca08bToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca08bToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca08b"

        sConsigne = (sIdExo & vbNewLine & "Calculer certaines sommes de deux nombres décimaux (avec un chiffre après la virgule), en particulier ajouter un entier et un décimal." & vbNewLine & "27,4 + 17,5 = ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 1

        ' min and max are set to 15 and 99, the tenths range of the operands, but the draws below
        ' pass their own bounds of 150 and 999 and do not read these fields.
        ExtendedTextboxMin.Text = "15"
        min = 15

        ExtendedTextboxMax.Text = "99"
        max = 99

        Dim LaListeDesQuestionGaucheDeci As New List(Of Double)
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(150, 999, 10, True)
        ' The decimals drawn here only size the lists; the loop replaces every index with the
        ' matching integer divided by 10.
        LaListeDesQuestionGaucheDeci = Utility.GenArrayNbresDeci(15, 99, 10, True)

        ' Ordering the integers before the division keeps the left decimals in descending order as
        ' well.
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        Dim LaListeDesQuestionDroiteDeci As New List(Of Double)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(150, 999, 10, True)
        LaListeDesQuestionDroiteDeci = Utility.GenArrayNbresDeci(15, 99, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            ' 274 / 10 gives 27.4 and 175 / 10 gives 17.5, so the sum appended for this pair is
            ' 44.9.
            LaListeDesQuestionGaucheDeci(n) = LaListeDesQuestionGauche(n) / 10
            LaListeDesQuestionDroiteDeci(n) = LaListeDesQuestionDroite(n) / 10
            LaListeDesSolutions.Add(LaListeDesQuestionGaucheDeci(n) + LaListeDesQuestionDroiteDeci(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' Concatenation converts each Double with the current culture, with no digit
                ' grouping and no forced decimal digit, so 30.0 would appear as 30.
                ct.Text = LaListeDesQuestionGaucheDeci(i) & " + " & LaListeDesQuestionDroiteDeci(i) & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca09: a one-decimal number is split into the whole number below it plus the rest,
    ''' for example 105,7 = 105 + ? with answer 0,7.
    ''' </summary>
    Private Sub C3ca09ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca09ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca09"

        sConsigne = (sIdExo & vbNewLine & "Décomposer un nombre décimal en utilisant l’entier immédiatement inférieur." & vbNewLine & "10,5 = 10 + ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 1

        ExtendedTextboxMin.Text = "150"
        min = 150

        ExtendedTextboxMax.Text = "9 999"
        max = 9999

        Dim lResultDeci As New List(Of Double)

        ' These integers become the decimals after division by 10. LaListeDesQuestionDroite is
        ' drawn only to get a list of the right length, because the loop overwrites each of its
        ' entries.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersSansZero(min, max, 1, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        ' Only sizes lResultDeci; every index is replaced in the loop.
        lResultDeci = Utility.GenArrayNbresDeci(min, max, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            ' For example, 1057 / 10 gives 105.7.
            lResultDeci(n) = LaListeDesQuestionGauche(n) / 10

            ' The decimal is turned into culture-formatted text and passed to SplitDeciNumber.
            ' Element 0 of its result, converted by CInt, becomes the whole number shown after the
            ' equals sign, 105 in the example.
            LaListeDesQuestionDroite(n) = CInt(Utility.SplitDeciNumber(CStr(lResultDeci(n)))(0))

            ' The answer is the decimal minus that whole number, 105.7 - 105 in the example,
            ' computed as a Double.
            LaListeDesSolutions.Add(lResultDeci(n) - LaListeDesQuestionDroite(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' The decimal is shown with exactly one digit after the separator and with
                ' grouping, for example 1 234,5 = 1 234 + ?.
                ct.Text = FormatNumber(lResultDeci(i), 1, TriState.True, TriState.False, TriState.True).ToString & " = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ?"
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca10: the complement of a one-decimal number up to the next whole number, for
    ''' example 18,2 + ? = 19 with answer 0,8.
    ''' </summary>
    Private Sub C3ca10ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca10ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca10"

        sConsigne = (sIdExo & vbNewLine & "Calculer les compléments à l’unité supérieure de nombres ayant un chiffre après la virgule." & vbNewLine & "'18,2 + ? = 19")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 1

        ExtendedTextboxMin.Text = "150"
        min = 150

        ExtendedTextboxMax.Text = "9 999"
        max = 9999

        Dim lResultDeci As New List(Of Double)

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersSansZero(min, max, 1, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min, max, 10, True)

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If

        lResultDeci = Utility.GenArrayNbresDeci(min, max, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            lResultDeci(n) = LaListeDesQuestionGauche(n) / 10
            ' Adding 1 to the whole part taken from SplitDeciNumber gives the next whole number:
            ' 18.2 yields 18, then 19.
            LaListeDesQuestionDroite(n) = CInt(Utility.SplitDeciNumber(CStr(lResultDeci(n)))(0)) + 1
            ' The answer is that whole number minus the decimal, 19 - 18.2 in the example.
            LaListeDesSolutions.Add(LaListeDesQuestionDroite(n) - lResultDeci(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ct.Text = FormatNumber(lResultDeci(i), 1, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca11 from a fixed table of 21 facts about 2,5 and 1,5 (sums, doubles, halves,
    ''' thirds, quarters), shown in random order.
    ''' </summary>
    Private Sub C3ca11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C3ca11ToolStripMenuItem.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca11"

        sConsigne = (sIdExo & vbNewLine & "Connaître quelques relations entre certains nombres entiers et décimaux." & vbNewLine & "Le tiers de 7,5 = ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 1

        ' The culture's decimal separator is read once and spliced into every non-integer answer.
        ' CDbl parses with the current culture, so 7 + separator + 5 reads as seven and a half
        ' under any culture; the question texts keep a fixed comma because they are only
        ' displayed.
        Dim Deci As String = New CultureInfo(Thread.CurrentThread.CurrentCulture.ToString()).NumberFormat.NumberDecimalSeparator

        ' Tableau des opérations "en dur", associées à une solution
        Dim aAssociation(20, 20) As String
        ' Rows 0 to 20 are filled, in columns 0 and 1 only; whole answers such as 5 or 10 need no
        ' separator.
        aAssociation(0, 0) = "2,5 + 2,5 ="
        aAssociation(0, 1) = "5"
        aAssociation(1, 0) = "2,5 + ? = 5"
        aAssociation(1, 1) = "2" + Deci + "5"
        aAssociation(2, 0) = "2,5 + 2,5 + 2,5 ="
        aAssociation(2, 1) = "7" + Deci + "5"
        aAssociation(3, 0) = "2,5 + 2,5 + 2,5 + 2,5 ="
        aAssociation(3, 1) = "10"
        aAssociation(4, 0) = "2,5 + 5 ="
        aAssociation(4, 1) = "7" + Deci + "5"
        aAssociation(5, 0) = "7,5 + 2,5 ="
        aAssociation(5, 1) = "10"
        aAssociation(6, 0) = "5 + 2,5 ="
        aAssociation(6, 1) = "7" + Deci + "5"
        aAssociation(7, 0) = " 2,5 + ? = 10"
        aAssociation(7, 1) = "7" + Deci + "5"
        aAssociation(8, 0) = "2,5 + ? = 7,5"
        aAssociation(8, 1) = "5"
        aAssociation(9, 0) = "5 est le double de"
        aAssociation(9, 1) = "2" + Deci + "5"
        aAssociation(10, 0) = "2,5 est la moitié de"
        aAssociation(10, 1) = "5"
        aAssociation(11, 0) = "2,5 est le tiers de"
        aAssociation(11, 1) = "7" + Deci + "5"
        aAssociation(12, 0) = "7,5 est le triple de"
        aAssociation(12, 1) = "2" + Deci + "5"
        aAssociation(13, 0) = "10 est le quadruple de"
        aAssociation(13, 1) = "2" + Deci + "5"
        aAssociation(14, 0) = "2,5 est le quart de"
        aAssociation(14, 1) = "10"
        aAssociation(15, 0) = "3 est le double de"
        aAssociation(15, 1) = "1" + Deci + "5"
        aAssociation(16, 0) = "1,5 est la moitié de"
        aAssociation(16, 1) = "3"
        aAssociation(17, 0) = "4,5 est le triple de"
        aAssociation(17, 1) = "1" + Deci + "5"
        aAssociation(18, 0) = "1,5 est le tiers de"
        aAssociation(18, 1) = "4" + Deci + "5"
        aAssociation(19, 0) = "6 est le quadruple de"
        aAssociation(19, 1) = "1" + Deci + "5"
        aAssociation(20, 0) = "1,5 est le quart de"
        aAssociation(20, 1) = "6"


        ' Création d'un tableau "random" avec autant d'entrées que de nombres à générer.
        ' (c'est ici qu'on lance le tirage au sort de l'ordre des questions)
        Dim lNombresRandoms As New List(Of Integer)
        ' Each drawn value is used directly as a table row, with the bounds 1 and 20 passed to the
        ' generator.
        lNombresRandoms = Utility.GenArrayNbresEntiers(1, 20, 10, True)

        ' Only sizes the solution list; the loop below overwrites each index from 9 down to 0.
        LaListeDesSolutions = Utility.GenArrayNbresDeci(1, 20, 10, True)

        Dim i As Integer = 9
        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ct.Text = aAssociation(lNombresRandoms(i), 0)
                ' Example: if lNombresRandoms(9) is 11, the first Label shows 2,5 est le tiers de
                ' and LaListeDesSolutions(9) becomes 7.5.
                LaListeDesSolutions(i) = CDbl(aAssociation(lNombresRandoms(i), 1))
                i -= 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Sets up C3ca02d: differences of two multiples of ten, both drawn with bounds 1 and 10 and
    ''' scaled after ordering, for example 5 and 3 give 50 - 30 = 20.
    ''' </summary>
    Private Sub Retrancher10ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Retrancher10ToolStripMenuItem1.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca02d"

        sConsigne = (sIdExo & vbNewLine & "Retrancher entre elles des dizaines." & vbNewLine & "50 - 30 = ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            ' IsDSmallerThanG is checked on the raw draws, and when it is false SwapDandG receives
            ' both list elements, so the ordering happens before the scaling.
            If Not IsDSmallerThanG(LaListeDesQuestionDroite(n), LaListeDesQuestionGauche(n)) Then
                SwapDandG(LaListeDesQuestionDroite(n), LaListeDesQuestionGauche(n))
            End If
            ' Scaling both operands by the same factor after the swap keeps the pair's order; the
            ' difference appended is the scaled one.
            LaListeDesQuestionGauche(n) = LaListeDesQuestionGauche(n) * 10
            LaListeDesQuestionDroite(n) = LaListeDesQuestionDroite(n) * 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(n) - LaListeDesQuestionDroite(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' Plain ToString is used because the operands are small multiples of ten that need
                ' no grouping.
                ct.Text = LaListeDesQuestionGauche(i).ToString & " - " & LaListeDesQuestionDroite(i).ToString & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

    ''' <summary>
    ''' Same as C3ca02d but with hundreds (C3ca02e): order the pair, then scale by 100, for example
    ''' 3 and 2 give 300 - 200 = 100.
    ''' </summary>
    Private Sub Retrancher100ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Retrancher100ToolStripMenuItem1.Click
        MenuClique = sender
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca02e"

        sConsigne = (sIdExo & vbNewLine & "Retrancher entre elles des centaines." & vbNewLine & "300 - 200 = ?")

        LabelArdoise.Text = sConsigne

        MinMaxEnabled = False

        Nettoyer()

        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)

        Dim n As Integer = 9
        Do While (n >= 0)
            If Not IsDSmallerThanG(LaListeDesQuestionDroite(n), LaListeDesQuestionGauche(n)) Then
                SwapDandG(LaListeDesQuestionDroite(n), LaListeDesQuestionGauche(n))
            End If
            LaListeDesQuestionGauche(n) = LaListeDesQuestionGauche(n) * 100
            LaListeDesQuestionDroite(n) = LaListeDesQuestionDroite(n) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(n) - LaListeDesQuestionDroite(n))
            n -= 1
        Loop

        Dim i As Integer = 0

        For Each ct As Control In TableLayoutPanel1.Controls
            If TypeOf ct Is Label Then
                ' FormatNumber groups digits here because a scaled operand can reach four digits,
                ' for example 10 × 100 = 1 000 when 10 is drawn.
                ct.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " - " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                i += 1
            End If
        Next

        ExtendedTextbox1.Focus()
    End Sub

#Region "Éléments WinForm"

#End Region
End Class
