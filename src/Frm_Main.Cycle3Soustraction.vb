' Each menu handler sets up one exercise on the form. It records the clicked item, routes
' ButtonGenerer to Menu_Click, puts the exercise code and instruction on LabelArdoise, calls
' Nettoyer, then fills the shared lists LaListeDesQuestionGauche, LaListeDesQuestionDroite and
' LaListeDesSolutions. Each question is written into the Labels of TableLayoutPanel1, and
' ExtendedTextbox1 gets the focus. Every handler but the last builds ten subtraction pairs inline;
' they differ only in how the two operands are drawn and scaled. The last one hands generation to
' CalculerPairQuestionReponse. The lists are fields of the partial class, so the rest of the form
' reads the state left here.
Option Explicit On

Partial Public Class Frm_Main 'There is a lot of code. But the code's interface is pretty simple.
    Inherits System.Windows.Forms.Form

    ' Private Variables Used Globally across this Window //////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    ' /////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

    ' If I would have declared that as Integers, for example in the C1Aaa testing, It would have < 0.5x> or <<...x> in the corrections, instead of telling you that you were just having a small mistake....

    '============================================================= Soustraction =====================================================

    Private Sub Retrancher1000ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Retrancher1000ToolStripMenuItem.Click
        ' MenuClique is set before the generate button is wired to Menu_Click, so the field
        ' already holds this item whenever that button is used.
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        ' sIdExo is placed first in the instruction, so the exercise code shows on the slate above
        ' the text and its sample.
        sIdExo = "C3ca02f"
        sConsigne = sIdExo & vbNewLine & "Retrancher entre elles des milliers." & vbNewLine & "3 000 - 2 000 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        ' Nettoyer runs after the slate text is set and before any list is filled.
        ' NbDigitsInDecimalPart is then set to zero because every answer built here is a whole
        ' number.
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' Both operands come from the same small range and only become thousands inside the loop,
        ' after each pair has been ordered.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        ' The loop walks the indices from 9 down to 0, so LaListeDesSolutions receives the answer
        ' for index 9 first. Its order is the reverse of the index order the labels use below.
        For i As Integer = 9 To 0 Step -1
            ' Pairs for which IsDSmallerThanG returns False go through SwapDandG before scaling,
            ' so the ordering test works on the small draws, not on the thousands.
            If IsDSmallerThanG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i)) = False Then
                SwapDandG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i))
            End If


            ' Scaling comes after the swap. For example, draws 3 and 2 become 3000 and 2000, and
            ' the stored answer is 1000; equal draws such as 4 and 4 give 0.
            LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 1000
            LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 1000
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))

        Next
        ' End Concerning questions
        Dim j As Integer = 0
        ' Labels are filled in the order TableLayoutPanel1.Controls lists them, and j counts only
        ' Labels, so other controls are skipped. The panel must hold no more Labels than there are
        ' questions, or the list index runs past the end.
        For Each ctrl As Control In TableLayoutPanel1.Controls
            ' FormatNumber with zero decimals and digit grouping turns 3000 into the culture's
            ' grouped form, such as "3 000" under a French culture. This matches the sample in the
            ' instruction.
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ' The first answer box takes the focus, so typing can start without a click.
        ExtendedTextbox1.Focus()
    End Sub

    Private Sub C3ca03cToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca03cToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca03c"
        sConsigne = sIdExo & vbNewLine & "Calculer, avec des nombres entiers, des différences du type : " & vbNewLine & "270 - 70 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0


        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        ' When CheckBoxMixTables is unchecked, Sort followed by Reverse puts the left draws in
        ' descending order, so the questions run from the largest hundreds down. The right list is
        ' never sorted.
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' The right draws start at 0, so a question such as 300 - 0 can appear.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        For i As Integer = 9 To 0 Step -1

            ' The right value is scaled to tens before it is added into the left one, so both
            ' operands end with the same tens. For example, draws 2 and 7 give 270 - 70, and the
            ' answer is 200, a whole number of hundreds.
            LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 10
            LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 100 + LaListeDesQuestionDroite(i)
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub C3ca03dToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca03dToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca03d"
        sConsigne = sIdExo & vbNewLine & "Calculer, avec des nombres entiers, des différences du type : " & vbNewLine & "2 037 - 37 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0


        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' The two-digit right operand becomes the tail of the left one below. The left sort has
        ' already happened, so each pair is built from the values that share its index.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)
        For i As Integer = 9 To 0 Step -1
            ' For example, draws 2 and 37 give 2 * 1000 + 37 = 2037. The stored answer 2037 - 37 =
            ' 2000 is always the thousands part alone.
            LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 1000 + LaListeDesQuestionDroite(i)
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub


    Private Sub C3ca04iToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca04iToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04i"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) d’unités à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "n - 9 = ?"
        LabelArdoise.Text = sConsigne
        ' Only this handler enables the min/max inputs. The bounds are written both to the text
        ' boxes and to the fields min and max, and the fields are what GenArrayNbresEntiers
        ' receives.
        MinMaxEnabled = True
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "150" : min = 150
        ExtendedTextboxMax.Text = "999" : max = 999

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        ' Sorting comes before the loop because the right operand is computed from the left value
        ' at the same index. Sorting later would separate each pair from the digit it was built
        ' on.
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' This list only provides the ten slots; the loop overwrites every entry.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' The units digit of the left operand caps the right one, which keeps the subtraction
            ' inside the units column when the draw stays within that cap. For example, 487 has
            ' units 7, and a draw of 5 gives 487 - 5 = 482; the lower bound 0 allows n - 0.
            Dim ChiffreDesUnites As Integer = Utility.TrouverLeChiffreDes(1, LaListeDesQuestionGauche(i))
            LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(0, ChiffreDesUnites)
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.True, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub C3ca04jToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca04jToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04j"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de dizaines à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "n - 90 = ?"
        LabelArdoise.Text = sConsigne
        ' The inputs stay disabled here, yet min and max are still set and shown, because the
        ' generator below reads the fields.
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "150" : min = 150
        ExtendedTextboxMax.Text = "999" : max = 999

        ' The left operands come from the fields min and max, 150 to 999, rather than from
        ' literals.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersSansZero(min, max, 2, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' The tens digit of the left operand caps the number of tens subtracted. For example,
            ' 364 has tens digit 6, and a draw of 4 gives 364 - 40 = 324 with no borrowing; the
            ' lower bound 1 keeps the right operand from being 0.
            Dim ChiffreDesDizaines As Integer = Utility.TrouverLeChiffreDes(10, LaListeDesQuestionGauche(i))
            LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(1, ChiffreDesDizaines) * 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub C3ca04kToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca04kToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04k"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de centaines à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "n - 900 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "1500" : min = 1500
        ExtendedTextboxMax.Text = "9999" : max = 9999

        ' This follows the tens case one place higher: the range comes from min and max, 1500 to
        ' 9999.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersSansZero(min, max, 3, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' For example, 5724 has hundreds digit 7, and a draw of 3 gives 5724 - 300 = 5424.
            ' Only the hundreds column changes.
            Dim ChiffreDesCentaines As Integer = Utility.TrouverLeChiffreDes(100, LaListeDesQuestionGauche(i))
            LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(1, ChiffreDesCentaines) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub C3ca04lToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca04lToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04l"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de milliers à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "n - 9 000 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "15000" : min = 15000
        ExtendedTextboxMax.Text = "99999" : max = 99999

        ' This follows the same pattern for thousands, with the range 15000 to 99999 taken from
        ' the fields.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersSansZero(min, max, 4, 10, True)
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' For example, 48215 has thousands digit 8, and a draw of 6 gives 48215 - 6000 =
            ' 42215. The tens-of-thousands digit is untouched.
            Dim ChiffreDesMilliers As Integer = Utility.TrouverLeChiffreDes(1000, LaListeDesQuestionGauche(i))
            LaListeDesQuestionDroite(i) = Utility.GenNbreEntier(1, ChiffreDesMilliers) * 1000
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub




    Private Sub N7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N7ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04m"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) d’unités à un nombre quelconque, dans des cas avec retenues." & vbNewLine & "n - 7 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "100" : min = 100
        ExtendedTextboxMax.Text = "999" : max = 999

        ' The bounds here are the literals 100 and 999, which repeat the values just put in min
        ' and max, so a range change has to be made in both places.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(100, 999, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' The right operand is drawn apart from the left one's digits, 1 to 9 by these arguments,
        ' and is linked to it only by index. For example, 452 paired with 7 gives 445.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub N70ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N70ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04n"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de dizaines à un nombre quelconque, dans des cas avec retenues." & vbNewLine & "n - 70 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "500" : min = 500
        ' The text box shows "5 000" with a group space while the field holds 5000. Generation
        ' uses the literals 500 and 5000, not the fields.
        ExtendedTextboxMax.Text = "5 000" : max = 5000

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(500, 5000, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' Each right draw becomes whole tens before its answer is stored. For example, 1234
            ' paired with a draw of 5 gives 1234 - 50 = 1184.
            LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 10
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub N700ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N700ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04o"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de centaines à un nombre quelconque, dans des cas avec retenues." & vbNewLine & "n - 700 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "999" : min = 999
        ExtendedTextboxMax.Text = "5 000" : max = 5000

        ' The left bounds 999 and 5000 are literals that repeat min and max above.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(999, 5000, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' Each right draw becomes whole hundreds. For example, 2345 paired with a draw of 7
            ' gives 2345 - 700 = 1645.
            LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 100
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    Private Sub N7000ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles N7000ToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca04p"
        sConsigne = sIdExo & vbNewLine & "Soustraire un nombre entier (inférieur à dix) de milliers à un nombre quelconque, dans des cas avec retenues." & vbNewLine & "n - 7 000 = ?"
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0
        ExtendedTextboxMin.Text = "9 999" : min = 9999
        ExtendedTextboxMax.Text = "55 000" : max = 55000

        ' The literal range 9999 to 55000 repeats min and max; the text boxes show the grouped
        ' forms "9 999" and "55 000".
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(9999, 55000, 10, True) 'Gauche et droite ne sont pas dans le même ordre, on ne peut donc pas les mixer
        If CheckBoxMixTables.Checked = False Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
        For i As Integer = 9 To 0 Step -1
            ' Each right draw becomes whole thousands. For example, 30512 paired with a draw of 7
            ' gives 30512 - 7000 = 23512.
            LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 1000
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) - LaListeDesQuestionDroite(i))
        Next
        Dim j As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then ctrl.Text = (FormatNumber(LaListeDesQuestionGauche(j), 0, TriState.True, TriState.False, TriState.True) & " - " & FormatNumber(LaListeDesQuestionDroite(j), 0, TriState.True, TriState.False, TriState.True)).ToString + " =" : j += 1
        Next

        ExtendedTextbox1.Focus()
    End Sub

    '===================================== Evaluer un CP du type 3 + ? = 7 ======================================
    Private Sub C3ca01bToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C3ca01bToolStripMenuItem.Click
        MenuClique = CType(sender, ToolStripItem)
        AddHandler ButtonGenerer.Click, AddressOf Me.Menu_Click
        LabelMenuClique.Text = sender.ToString
        ButtonGenerer.Visible = True
        sIdExo = "C3ca01b"
        sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition) : trouver les compléments du type :" & vbNewLine & "7 + ? = 11."
        LabelArdoise.Text = sConsigne
        MinMaxEnabled = False
        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' Unlike the handlers above, this one builds no lists and writes no labels itself.
        ' Everything after Nettoyer is left to CalculerPairQuestionReponse, and no focus call
        ' follows here.
        CalculerPairQuestionReponse(1, 10, True, "+", 1, 20, False, 2)
    End Sub
End Class
