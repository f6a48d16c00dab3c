' Sets up addition drills on the main form. Each menu handler records the clicked item, shows an
' exercise code and instruction on the slate label, calls Nettoyer, then fills the question labels
' and a list of expected sums. Some handlers hand that work to CalculerPairQuestionReponse; the
' others build operand lists themselves, sort the left operands in descending order unless
' CheckBoxMixTables is checked, and append the sums from index 9 back to index 0. They then write
' "a + b =" into the Labels of TableLayoutPanel1 in collection order. The bounds come from the
' shared min and max fields, from values the handler writes into those fields and the bound text
' boxes, or from literals.
Option Explicit On
Option Infer On
Option Strict On

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read-only integer limits kept with the form state; nothing in this part of the class reads
    ''' them.
    ''' </summary>
    Private ReadOnly iBorneSup As Integer = 9999999
    Private ReadOnly iBorneInf As Integer = 0
    Private ReadOnly iEcartEntreBornes As Integer = 10
    ''' <summary>
    ''' Instruction text for the current exercise: the exercise code, a line break, then the French
    ''' instruction. Each menu handler rebuilds it and copies it to LabelArdoise.
    ''' </summary>
    Private sConsigne As String = String.Empty
    ''' <summary>
    ''' Code of the current exercise, such as "C2ca02a". Every menu handler overwrites it before
    ''' building the instruction that starts with it.
    ''' </summary>
    Private sIdExo As String = String.Empty
    ''' <summary>
    ''' Number of decimal digits for the current exercise. Every handler here resets it to 0 because
    ''' all the drills use whole numbers.
    ''' </summary>
    Private NbDigitsInDecimalPart As Integer = 0
    ''' <summary>
    ''' With As New after a list of names, Visual Basic creates a separate List instance for each
    ''' name, so the right and left operand lists never share storage. Several handlers replace them
    ''' outright with the list a generator returns.
    ''' </summary>
    Private LaListeDesQuestionDroite, LaListeDesQuestionGauche As New List(Of Integer)
    ''' <summary>
    ''' Expected answers, held as Double even though the handlers here only add Integer sums; the
    ''' Integer to Double widening is implicit. Handlers append to this list rather than replace it.
    ''' </summary>
    Private LaListeDesSolutions As New List(Of Double)
    ''' <summary>
    ''' Set to True by handlers that read the current min and max fields as they stand. Set to False
    ''' by handlers that impose their own bounds.
    ''' </summary>
    Private MinMaxEnabled As Boolean = False
    ''' <summary>
    ''' Visual Basic Collection, whose indexes start at 1 rather than 0.
    ''' </summary>
    Private ReadOnly ExtTxBxAnswers As New Collection

    Private Sub Frm_Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form once it has closed, releasing its controls and their handles.
        Me.Dispose()
    End Sub

    Private Sub Frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Instruction shown on the slate until an exercise is chosen from the menus.
        LabelArdoise.Text = "Choisis dans les menus ce que tu souhaites travailler. Je te conseille de noter tes résultats sur la feuille de compétences que tu auras préalablement imprimée. Elle te permettra de conserver une trace de tes progrès."
        ' Title shows the assembly version taken from My.Application.Info, formatted by
        ' Version.ToString.
        Me.Text = $"Calcul Mental Pro -- Version {My.Application.Info.Version.ToString} --"
        ' Nettoyer runs before any exercise is chosen, then the label naming the last clicked menu
        ' is emptied so it starts blank.
        Nettoyer()
        LabelMenuClique.Text = String.Empty
    End Sub
    Private Sub ExtendedTextboxMax_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ExtendedTextboxMax.Validating
        'Verifier que Max est bien le maximum.
        If Not String.IsNullOrEmpty(ExtendedTextboxMax.Text) Then
            ' An empty Max box skips the check entirely, so clearing the field always passes
            ' validation. The CancelEventArgs is forwarded, which lets the shared check cancel the
            ' focus change.
            VerifierValiditerDeMinEtMax(sender, e)
        End If
    End Sub

    Private Sub ExtendedTextboxMin_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ExtendedTextboxMin.Validating
        'Verifier que Min est bien le minimum.
        If Not String.IsNullOrEmpty(ExtendedTextboxMin.Text) Then
            ' Min and Max share one check, so both fields are judged against each other whichever
            ' one loses focus.
            VerifierValiditerDeMinEtMax(sender, e)
        End If
    End Sub

    Private Sub ButtonGenerer_Click(sender As Object, e As EventArgs) Handles ButtonGenerer.Click
        'Supprimer le bouton tant qu'une valeur n'a pas été choisie.
        ButtonGenerer.Enabled = False
        ' The button passes itself as sender, not a menu item. The exercise chosen earlier is
        ' known only through state the last menu handler stored, such as MenuClique.
        Menu_Click(sender, e)
    End Sub

    Private Sub Ajouter1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Ajouter1ToolStripMenuItem.Click
        ' The cast requires a ToolStripItem sender. It holds here because Handles wires this
        ' method only to a menu item.
        MenuClique = CType(sender, ToolStripItem)
        ' Subscribes Menu_Click to the generate button's Click event, alongside the Handles-wired
        ' ButtonGenerer_Click.
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        ' ToolStripItem.ToString returns the item's Text, so the label shows the menu caption.
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca01a"
        sConsigne = sIdExo & vbNewLine & "Ajouter 1, en particulier pour les nombres inférieurs à 20." & vbNewLine & "13 + 1 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' The text box and the min field are both set, so the displayed bound and the value passed
        ' on agree. Max is 19 to match "less than 20" in the instruction.
        ExtendedTextboxMin.Text = "0"
        min = 0
        ExtendedTextboxMax.Text = "19"
        max = 19
        ' Delegates question and answer generation. The added value appears twice here (1 and 1),
        ' matching the instruction.
        CalculerPairQuestionReponse(min, max, True, "+", 1, 1, False, 1)
    End Sub

    Private Sub UnNombrePairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnNombrePairToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca02a"
        sConsigne = sIdExo & vbNewLine & "Ajouter 2, en particulier pour les nombres pairs inférieurs à 20." & vbNewLine & "12 + 2 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' The gap check decides whether the user's current bounds are used. If it fails, the
        ' bounds are forced to 0 and 20 after the message, and both the text boxes and the fields
        ' are updated before regenerating.
        If IsEcartSuffisantEntreMinEtMax(20) Then
            ' The generator is asked for 10 values, and the loops below read indexes 0 to 9, so
            ' the returned list must hold at least ten entries or Item throws.
            LaListeDesQuestionGauche = GenArrayNbresEntiersPairs(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 20." & vbNewLine & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "0"
            min = 0
            ExtendedTextboxMax.Text = "20"
            max = 20
            LaListeDesQuestionGauche = GenArrayNbresEntiersPairs(min, max, 10, True)
        End If
        ' Unchecked means ordered drills: Sort gives ascending order and Reverse turns it
        ' descending. For example, 4, 12, 0 becomes 12, 4, 0, so the first label shows the largest
        ' number.
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Walking J from 9 down to 0 appends the solutions in reverse question order: solution k
        ' belongs to question 9 − k. With descending questions 18 … 0, the first solution stored
        ' is 0 + 2 = 2. The loop appends, so ten answers line up with ten questions only if the
        ' list was empty beforehand.
        For J As Integer = 9 To 0 Step -1
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(J) + 2)
        Next
        Dim I As Integer = 0
        ' Controls are visited in collection order and only Labels advance I. The Nth label
        ' therefore gets question N, and more than ten labels would read past index 9.
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                ' FormatNumber with 0 decimals, a leading digit, no parentheses for negatives and
                ' digit grouping on turns, for example, 1234 into "1 234" under a French culture.
                ' The number goes through ToString first and is converted back by FormatNumber.
                MyControl.Text = FormatNumber(LaListeDesQuestionGauche.Item(I).ToString, 0, TriState.True, TriState.False, TriState.True) & " + 2 ="
                I = I + 1
            End If
        Next
        ' Puts the caret in the first answer box so the pupil can type at once.
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub UnNombreImpairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnNombreImpairToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca02b"
        sConsigne = sIdExo & vbNewLine & "Ajouter 2, en particulier pour les nombres impairs inférieurs à 20." & vbNewLine & "11 + 2 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Same flow as the even-number drill, with a different generator. A failed gap check still
        ' falls back to bounds 0 and 20.
        If IsEcartSuffisantEntreMinEtMax(20) Then
            LaListeDesQuestionGauche = GenArrayNbresEntiersImpairs(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 20." & vbNewLine & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "0"
            min = 0
            ExtendedTextboxMax.Text = "20"
            max = 20
            LaListeDesQuestionGauche = GenArrayNbresEntiersImpairs(min, max, 10, True)
        End If
        ' Descending order unless mixing is checked. The solutions below come out in reverse, last
        ' question first.
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Same reverse pairing: solution k is question 9 − k plus 2, so for 19, 17, …, 1 the first
        ' stored solution is 1 + 2 = 3.
        For J As Integer = 9 To 0 Step -1
            LaListeDesSolutions.Add(LaListeDesQuestionGauche.Item(J) + 2)
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                MyControl.Text = FormatNumber(LaListeDesQuestionGauche.Item(I).ToString, 0, TriState.True, TriState.False, TriState.True) & " + 2 ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub UnNombreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnNombreToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca02c"
        sConsigne = sIdExo & vbNewLine & "Ajouter 2 à un nombre quelconque." & vbNewLine & "13 + 2 = ?"
        LabelArdoise.Text = sConsigne
        ' Although the instruction says any number, the bounds are forced to 0 and 20 and
        ' MinMaxEnabled is False, so the user's bounds are not used.
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "0"
        min = 0
        ExtendedTextboxMax.Text = "20"
        max = 20
        ' Same delegation as adding 1, with 2 passed twice.
        CalculerPairQuestionReponse(min, max, True, "+", 2, 2, False, 1)
    End Sub

    Private Sub UnMultipleDe5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnMultipleDe5ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca02d"
        sConsigne = sIdExo & vbNewLine & "Ajouter 5, en particulier pour les nombres multiples de 5, inférieurs à 20." & vbNewLine & "15 + 5 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' This drill needs a gap of 50, not 20. On failure the bounds become 0 and 50 before the
        ' left operands are regenerated.
        If IsEcartSuffisantEntreMinEtMax(50) Then
            LaListeDesQuestionGauche = GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        Else
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 50." & vbNewLine & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "0"
            min = 0
            ExtendedTextboxMax.Text = "50"
            max = 50
            LaListeDesQuestionGauche = GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        End If
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Right operands come from a generator called with equal bounds 5 and 5 and without the
        ' flag the left list gets. This list is not sorted.
        LaListeDesQuestionDroite = GenArrayNbresEntiers(5, 5, 10, False)
        ' Each solution adds operands at the same index J, but the list is still filled from J = 9
        ' down. For example, left(9) = 0 with right(9) = 5 gives a first stored solution of 5.
        For J As Integer = 9 To 0 Step -1
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(J) + LaListeDesQuestionGauche.Item(J))
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                ' Only the left operand is grouped by FormatNumber; the right one uses plain
                ' ToString.
                MyControl.Text = FormatNumber(LaListeDesQuestionGauche.Item(I).ToString, 0, TriState.True, TriState.False, TriState.True) & " + " & LaListeDesQuestionDroite.Item(I).ToString & " ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub UnNombreToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UnNombreToolStripMenuItem1.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca02e"
        sConsigne = sIdExo & vbNewLine & "Ajouter 5 à un nombre quelconque." & vbNewLine & " 13 + 5 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Unlike the "add 2 to any number" drill, this one leaves min and max untouched and passes
        ' them through, so the user's bounds decide the range.
        CalculerPairQuestionReponse(min, max, True, "+", 5, 5, False, 1)
    End Sub

    Private Sub Ajouter10ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Ajouter10ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca03a"
        sConsigne = sIdExo & vbNewLine & "Ajouter 10." & vbNewLine & " 23 + 10 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Uses the current min and max, like the previous handler, with 10 as the added value.
        CalculerPairQuestionReponse(min, max, True, "+", 10, 10, False, 1)
    End Sub

    Private Sub Ajouter100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Ajouter100ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca03b"
        sConsigne = sIdExo & vbNewLine & "Ajouter 100." & vbNewLine & " 13 + 100 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Same as adding 10 but with 100, so the answers exceed the user's upper bound by up to
        ' 100.
        CalculerPairQuestionReponse(min, max, True, "+", 100, 100, False, 1)
    End Sub

    Private Sub C2ca04aToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04aToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04a"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 1) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' The table drills C2ca04a to C2ca04j differ only in code, instruction text and the added
        ' value, 1 through 10. They pass literal bounds 1 and 10 and never write min or max.
        CalculerPairQuestionReponse(1, 10, True, "+", 1, 1, False, 1)
    End Sub

    Private Sub C2ca04bToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04bToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04b"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 2) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 2: literal bounds 1 and 10, with 2 passed twice.
        CalculerPairQuestionReponse(1, 10, True, "+", 2, 2, False, 1)
    End Sub

    Private Sub C2ca04cToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04cToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04c"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 3) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 3, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 3, 3, False, 1)
    End Sub

    Private Sub C2ca04dToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04dToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04d"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 4) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 4, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 4, 4, False, 1)
    End Sub

    Private Sub C2ca04eToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04eToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04e"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 5) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 5, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 5, 5, False, 1)
    End Sub

    Private Sub C2ca04fToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04fToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04f"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 6) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 6, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 6, 6, False, 1)
    End Sub

    Private Sub C2ca04gToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04gToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04g"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 7) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 7, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 7, 7, False, 1)
    End Sub

    Private Sub C2ca04hToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04hToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04h"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 8) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 8, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 8, 8, False, 1)
    End Sub

    Private Sub C2ca04iToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04iToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04i"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 9) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 9, same literal bounds.
        CalculerPairQuestionReponse(1, 10, True, "+", 9, 9, False, 1)
    End Sub

    Private Sub C2ca04jToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles C2ca04jToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca04j"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition + 10) : sommes de deux nombres inférieurs à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Table of 10, same literal bounds. Sums can reach 20 even though the instruction speaks
        ' of two numbers below 10.
        CalculerPairQuestionReponse(1, 10, True, "+", 10, 10, False, 1)
    End Sub

    Private Sub CalculerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculerToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca05a"
        sConsigne = sIdExo & vbNewLine & "Calculer des sommes du type 20 + 7."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Unlike the table drills, this call passes 0 and 10 as its fifth and sixth arguments and
        ' 3 as its last.
        CalculerPairQuestionReponse(1, 10, True, "+", 0, 10, False, 3)
    End Sub

    Private Sub Calculer20037ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Calculer20037ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca05b"
        sConsigne = sIdExo & vbNewLine & "Calculer des sommes du type 200 + 37."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Left operands are drawn as single digits and sorted before scaling. Multiplying by a
        ' positive constant keeps the order, so the labels still run from the largest hundreds
        ' down.
        LaListeDesQuestionGauche = GenArrayNbresEntiers(0, 9, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' Right operands are drawn between 10 and 99 and are not sorted, so they follow no order
        ' relative to the left ones.
        LaListeDesQuestionDroite = GenArrayNbresEntiers(10, 99, 10, True)
        For J As Integer = 9 To 0 Step -1
            ' Scaling happens inside the same reverse loop that stores the sums. A left digit 3
            ' becomes 300, and with a right operand 47 the label reads "300 + 47 =" and the
            ' solution is 347.
            LaListeDesQuestionGauche.Item(J) = LaListeDesQuestionGauche.Item(J) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(J) + LaListeDesQuestionGauche.Item(J))
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                ' Plain ToString without grouping, so 900 shows as "900".
                MyControl.Text = LaListeDesQuestionGauche.Item(I).ToString & " + " & LaListeDesQuestionDroite.Item(I).ToString & " ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub Calculer2050ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Calculer2050ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca06a"
        sConsigne = sIdExo & vbNewLine & "Ajouter entre elles des dizaines : 20 + 50 =."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Tens drill: both operand lists start as digits and are scaled by 10 in the loop below.
        LaListeDesQuestionGauche = GenArrayNbresEntiers(0, 9, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = GenArrayNbresEntiers(0, 9, 10, True)
        For J As Integer = 9 To 0 Step -1
            ' Both operands are scaled before the sum, so digits 2 and 5 give "20 + 50 =" and the
            ' solution 70. The labels are written afterwards, so they show the scaled values.
            LaListeDesQuestionGauche.Item(J) = LaListeDesQuestionGauche.Item(J) * 10
            LaListeDesQuestionDroite.Item(J) = LaListeDesQuestionDroite.Item(J) * 10
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(J) + LaListeDesQuestionGauche.Item(J))
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                MyControl.Text = LaListeDesQuestionGauche.Item(I).ToString & " + " & LaListeDesQuestionDroite.Item(I).ToString & " ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub Calculer200500ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Calculer200500ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca06b"
        sConsigne = sIdExo & vbNewLine & "Ajouter entre elles des centaines : 200 + 500 =."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ' Hundreds drill: identical to the tens drill except for the factor 100, so digits 2 and 5
        ' give "200 + 500 =" with solution 700.
        LaListeDesQuestionGauche = GenArrayNbresEntiers(0, 9, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = GenArrayNbresEntiers(0, 9, 10, True)
        For J As Integer = 9 To 0 Step -1
            ' Each left value is scaled in place while the reverse loop runs. Sorting happened
            ' before, so the descending order survives.
            LaListeDesQuestionGauche.Item(J) = LaListeDesQuestionGauche.Item(J) * 100
            LaListeDesQuestionDroite.Item(J) = LaListeDesQuestionDroite.Item(J) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(J) + LaListeDesQuestionGauche.Item(J))
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                MyControl.Text = LaListeDesQuestionGauche.Item(I).ToString & " + " & LaListeDesQuestionDroite.Item(I).ToString & " ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub AB10ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AB10ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C2ca06c"
        sConsigne = sIdExo & vbNewLine & "Additionner deux nombres dont la somme est inférieure à 10."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        ' Bounds are forced to 0 and 10 in both the text boxes and the fields, and the left
        ' operands are drawn between them.
        ExtendedTextboxMin.Text = "0"
        min = 0
        ExtendedTextboxMax.Text = "10"
        max = 10
        NbDigitsInDecimalPart = 0
        LaListeDesQuestionGauche = GenArrayNbresEntiers(min, max, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' This call only supplies a list of the right size. Every value it returns is replaced in
        ' the loop below.
        LaListeDesQuestionDroite = GenArrayNbresEntiers(0, 9, 10, True)
        For J As Integer = 9 To 0 Step -1
            ' Each right operand is redrawn with an upper argument that shrinks as the left
            ' operand grows: left 7 gives GenNbreEntier(0, 3), and left 10 gives GenNbreEntier(0,
            ' 0). This keeps each pair's sum tied to 10.
            LaListeDesQuestionDroite.Item(J) = GenNbreEntier(0, 10 - LaListeDesQuestionGauche.Item(J))
            ' The sum is computed after the replacement, so the stored solution always matches the
            ' right operand shown on the label.
            LaListeDesSolutions.Add(LaListeDesQuestionDroite.Item(J) + LaListeDesQuestionGauche.Item(J))
        Next
        Dim I As Integer = 0
        For Each MyControl As Control In TableLayoutPanel1.Controls
            If TypeOf MyControl Is Label Then
                ' Operands are written with ToString. Since the left list may be descending while
                ' the right one is random, only the left side follows an order.
                MyControl.Text = LaListeDesQuestionGauche.Item(I).ToString & " + " & LaListeDesQuestionDroite.Item(I).ToString & " ="
                I = I + 1
            End If
        Next
        ExtendedTextbox1.Focus()
    End Sub
End Class
