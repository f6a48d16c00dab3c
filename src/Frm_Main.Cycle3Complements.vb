' Each handler builds a sheet of integer arithmetic questions when its menu item is clicked. It
' first records the clicked item in MenuClique, hooks Menu_Click onto ButtonGenerer, stores the
' exercise id and instruction in sIdExo and sConsigne and shows them on LabelArdoise, then calls
' Nettoyer. Only after that does it fill LaListeDesQuestionGauche, LaListeDesQuestionDroite and
' LaListeDesSolutions. Eleven handlers then write each question into the labels of
' TableLayoutPanel1 and focus ExtendedTextbox1. The multiply-by-10, 100 and 1 000 handlers instead
' pass the shared min and max fields to CalculerPairQuestionReponse. The fields min and max and
' the three lists are shared by every handler, so each sheet replaces the previous one's values.
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Declarations"
		' Déclaration des variables.
#End Region

#Region "MENUS"

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Complements to a whole number of tens. Two draws from 1 to 10 are paired by index, both
		''' are scaled by 10, and the answer is right minus left. For example, draws 2 and 6 become
		''' 20 and 60, the label reads "20 + ? = 60", and 40 is stored.
		''' </summary>
		Private Sub C3ca02gToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02gToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca02g"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Connaître les compléments à un nombre entier de dizaines.", vbNewLine, "20 + ? = 60")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			' The loop reads indices 9 down to 0 of both draws, so each draw must yield at least
			' ten values.
			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			i = 9

			Do
				' The pair goes through IsDSmallerThanG and possibly SwapDandG before scaling, so
				' the subtraction below uses the pair as it stands after that step. Equal draws
				' such as 5 and 5 give "50 + ? = 50" with answer 0.
				If IsDSmallerThanG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i)) Then

					SwapDandG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i))
				End If
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 10
				LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 10
				' Solutions are appended starting from index 9 and ending at 0.
				' LaListeDesSolutions therefore holds them in the reverse order of the labels,
				' which are filled from index 0 upward.
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0

			' Only Label controls advance i, in the panel's own control order. The panel must hold
			' no more labels than the ten questions, or i runs past the end of the lists.
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					' Plain ToString is used here because the largest value, 100, needs no digit
					' grouping.
					ctl.Text = LaListeDesQuestionGauche(i).ToString & " + ? = " & LaListeDesQuestionDroite(i).ToString

					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Same scheme as the tens exercise, scaled by 100 instead. Draws 3 and 8 give "300 + ? =
		''' 800" with answer 500, and values can reach 1 000.
		''' </summary>
		Private Sub C3ca02hToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02hToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca02h"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Connaître les compléments à un nombre entier de centaines.", vbNewLine, "200 + ? = 600")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			i = 9

			Do
				If IsDSmallerThanG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i)) Then

					SwapDandG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i))
				End If
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 100
				LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 100
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0

			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					' FormatNumber is called with no decimals, a leading digit, no parentheses for
					' negatives and grouped digits. Under a culture whose group separator is a
					' space, 1000 shows as "1 000".
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString

					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Scaled by 1 000. Draws 2 and 6 give "2 000 + ? = 6 000" with answer 4 000, and values
		''' can reach 10 000.
		''' </summary>
		Private Sub C3ca02iToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02iToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca02i"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Connaître les compléments à un nombre entier de milliers.", vbNewLine, "2 000 + ? = 6 000")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			i = 9

			Do
				If IsDSmallerThanG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i)) Then

					SwapDandG(LaListeDesQuestionDroite(i), LaListeDesQuestionGauche(i))
				End If
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 1000
				LaListeDesQuestionDroite(i) = LaListeDesQuestionDroite(i) * 1000
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0

			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString

					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Asks for the gap from a whole number of hundreds to a larger number. The start is drawn
		''' from 1 to 10 and scaled by 100, and the gap is drawn from 10 to 99.
		''' </summary>
		Private Sub À270ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles À270ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca03e"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer, avec des nombres entiers, des compléments du type : ", vbNewLine, "De 200 pour aller à 270 ?")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			' Unless CheckBoxMixTables is checked, the starts are sorted ascending and then
			' reversed. Since labels are filled from index 0, the sheet runs from the largest
			' start down.
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If

			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)
			i = 9

			Do
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 100
				' The gap is stored as the solution before right is overwritten with start plus
				' gap; reversing these two lines would store the end value instead. For example,
				' start 2 and gap 70 give 200, solution 70 and the label "De 200 à 270 ?".
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i))
				LaListeDesQuestionDroite(i) = LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i)
				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = String.Concat("De ", FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString(), " à ", FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString(), " ?")
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Same scheme scaled by 1 000. Start 2 and gap 37 give "De 2 000 à 2 037 ?" with answer
		''' 37, and the end value is at most 10 099.
		''' </summary>
		Private Sub À2037ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles À2037ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca03f"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer, avec des nombres entiers, des compléments du type : ", vbNewLine, "De 2 000 pour aller à 2 037 ?")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If

			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)
			i = 9

			Do
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 1000
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i))
				LaListeDesQuestionDroite(i) = LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i)
				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = String.Concat("De ", FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString(), " à ", FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString(), " ?")
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region


#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Complement to the next ten. Unlike the fixed-range sheets, the left values are drawn
		''' between the current min and max fields.
		''' </summary>
		Private Sub C3ca05ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca05ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca05"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer les compléments d’un nombre entier à la dizaine supérieure.", vbNewLine, "16 + ? = 20")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = True

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If
			' This draw only supplies ten slots for the right side; every entry is overwritten
			' below.
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 9, 10, False)
			i = 9

			Do
				' The right side is whatever Utility.FindDizaineSup returns for the left value,
				' and the answer is that result minus the left value. For 16, a result of 20 gives
				' an answer of 4.
				LaListeDesQuestionDroite(i) = Utility.FindDizaineSup(LaListeDesQuestionGauche(i))
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Complements to 100 of a multiple of ten.
		''' </summary>
		Private Sub C3ca06aToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca06aToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca06a"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer les compléments à 100 pour des nombres entiers dont le chiffre des unités est 0.", vbNewLine, "30 + ? = 100")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			' The bound fields are set to 10 and 100 here, but the draws below use their own
			' literals and do not read min or max.
			ExtendedTextboxMin.Text = "10"
			min = 10
			ExtendedTextboxMax.Text = "100"
			max = 100

			' Each draw is scaled by 10 and subtracted from 100. A draw of 3 gives "30 + ? = 100"
			' with answer 70, and a draw of 0 gives "0 + ? = 100" with answer 100.
			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 9, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(100, 100, 10, False)
			i = 9
			Do
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 10
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Complement to the next hundred for multiples of ten between fixed bounds.
		''' </summary>
		Private Sub C3ca06bToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca06bToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca06b"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer les compléments à la centaine supérieure pour des nombres entiers dont le chiffre des unités est 0.", vbNewLine, "1 360 + ? = 1 400")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			' The left operand is drawn between these bounds, 1 500 to 9 999, in tens, so the
			' rounded-up right side stays within four or five digits.
			ExtendedTextboxMin.Text = "1 500"
			min = 1500
			ExtendedTextboxMax.Text = "9 999"
			max = 9999

			' Integer division turns the bounds into 150 and 999. Multiplying by 10 in the loop
			' then gives left values from 1 500 to 9 990, each ending in 0.
			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min \ 10, max \ 10, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If
			' Like the tens-complement sheet, this draw only provides slots; each entry is
			' replaced by Utility.FindCentaineSup of its left value.
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, False)
			i = 9
			Do
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 10
				LaListeDesQuestionDroite(i) = Utility.FindCentaineSup(LaListeDesQuestionGauche(i))
				' For 1 370, a result of 1 400 gives an answer of 30. What a left value that is
				' already a whole hundred, such as 1 500, produces depends on
				' Utility.FindCentaineSup.
				LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) - LaListeDesQuestionGauche(i))
				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " + ? = " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region


#Region "Menu Comparer Ordonner"

		''' <summary>
		''' Whole-quotient questions. The dividend is drawn from 11 to 100 and the divisor from 1 to
		''' 10.
		''' </summary>
		Private Sub X8ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles X8ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca13"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Utiliser la connaissance des tables pour répondre à des questions du type : « Diviser 50 par 8 »,", vbNewLine, "« Combien de fois 8 dans 50 ? »,", vbNewLine, "« 50 = ? x 8 »,", vbNewLine, "Dans ce cas la réponse serait 6.")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0

			ExtendedTextboxMin.Text = "11"
			min = 11
			ExtendedTextboxMax.Text = "100"
			max = 100

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			' Only the dividend list is sorted, and only after both draws. Each divisor keeps its
			' own index and is paired with whichever dividend the sort moves there.
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If

			i = 9

			Do
				' Integer division drops the remainder: 50 \ 8 gives 6, and 11 \ 10 gives 1. A
				' divisor of 1 makes the answer equal to the dividend.
				LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) \ LaListeDesQuestionDroite(i))

				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					ctl.Text = FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True).ToString & " = ? x " & FormatNumber(LaListeDesQuestionDroite(i), 0, TriState.True, TriState.False, TriState.True).ToString
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Multiplier par 10 et Diviser Par 10"

		''' <summary>
		''' Multiplication by 10 over the user's bounds, with generation and display handed to
		''' CalculerPairQuestionReponse.
		''' </summary>
		Private Sub NX10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles nx10ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca15a"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Multiplier par 10 des nombres entiers.")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = True

			Nettoyer()

			' This check runs after Nettoyer. Capping max at 999 999 keeps the largest product, 9
			' 999 990, to seven digits. min is reset to 88 000 only when the cap applies and is
			' not otherwise compared with max.
			If max > 999999 Then
				MessageBox.Show("La borne supérieure doit faire au maximum 999 999.", "Réglages des bornes", MessageBoxButtons.OK)
				ExtendedTextboxMax.Text = "999 999"
				max = 999999
				ExtendedTextboxMin.Text = "88 000"
				min = 88000
			End If

			NbDigitsInDecimalPart = 0
			' The "*" operator and 10 in both following arguments select this sheet. No label loop
			' or focus call follows here.
			CalculerPairQuestionReponse(min, max, True, "*", 10, 10, False, 1)

		End Sub
#End Region

#Region "Menu Multiplier par 100 et Diviser Par 100"

		Private Sub NX100ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles nx100ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca15b"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Multiplier par 100 des nombres entiers.")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = True

			Nettoyer()
			' The cap of 99 999 keeps the product to seven digits, since 99 999 × 100 = 9 999 900.
			' When the cap applies, min drops to 8 800.
			If max > 99999 Then
				MessageBox.Show("La borne supérieure doit faire au maximum 99 999.", "Réglages des bornes", MessageBoxButtons.OK)
				ExtendedTextboxMax.Text = "99 999"
				max = 99999
				ExtendedTextboxMin.Text = "8 800"
				min = 8800
			End If
			NbDigitsInDecimalPart = 0
			CalculerPairQuestionReponse(min, max, True, "*", 100, 100, False, 1)

		End Sub
#End Region

#Region "Menu Multiplier par 1000 et Diviser par 1000"

		Private Sub NX1000ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles nx1000ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca15c"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Multiplier par 1 000 des nombres entiers.")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = True

			Nettoyer()
			' The cap of 9 999 gives a largest product of 9 999 000, still seven digits. When the
			' cap applies, min is reset to 8 000.
			If max > 9999 Then
				MessageBox.Show("La borne supérieure doit faire au maximum 9 999.", "Réglages des bornes", MessageBoxButtons.OK)
				ExtendedTextboxMax.Text = "9 999"
				max = 9999
				ExtendedTextboxMin.Text = "8 000"
				min = 8000
			End If
			NbDigitsInDecimalPart = 0
			CalculerPairQuestionReponse(min, max, True, "*", 1000, 1000, False, 1)

		End Sub
#End Region

#Region "Menu Multiplication de 30 par 4  et autres produits"

		''' <summary>
		''' Products of a multiple of ten by a single digit.
		''' </summary>
		Private Sub X4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles X4ToolStripMenuItem.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca16a"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer des produits du type :", vbNewLine, "30 x 4 = ?")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0
			' These bound settings are not read by the draws below, which use literal ranges.
			ExtendedTextboxMin.Text = "1"
			min = 1
			ExtendedTextboxMax.Text = "100"
			max = 100

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If

			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

			i = 9
			Do
				' A left draw of 3 becomes 30, and with a right draw of 4 the stored product is
				' 120. A right draw of 0 stores 0, and the largest product is 100 × 9 = 900.
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 10
				LaListeDesSolutions.add (LaListeDesQuestionGauche(i) * LaListeDesQuestionDroite(i))

				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					' Unlike the other sheets, this label ends in " =" with no question mark and
					' uses ungrouped numbers.
					ctl.Text = String.Concat(LaListeDesQuestionGauche(i).ToString, " x ", LaListeDesQuestionDroite(i).ToString, " =")
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#Region "Menu Multiplication de 400 par 8  et autres produits"

		''' <summary>
		''' Products of a multiple of a hundred by a single digit.
		''' </summary>
		Private Sub X8ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles X8ToolStripMenuItem1.Click

			MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem)
			AddHandler ButtonGenerer.Click, AddressOf Menu_Click ' cet event doit se produire pour valider la réponse
			LabelMenuClique.Text = sender.ToString()

			ButtonGenerer.Visible = True
			sIdExo = "C3ca16b"
			sConsigne = String.Concat(sIdExo, vbNewLine, "Calculer des produits du type :", vbNewLine, "400 x 8 = ?")
			LabelArdoise.Text = sConsigne
			MinMaxEnabled = False

			Dim i As Integer

			Nettoyer()
			NbDigitsInDecimalPart = 0
			ExtendedTextboxMin.Text = "1"
			min = 1
			ExtendedTextboxMax.Text = "100"
			max = 100

			LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
			If Not CheckBoxMixTables.Checked Then
				LaListeDesQuestionGauche.Sort()
				LaListeDesQuestionGauche.Reverse()
			End If

			LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

			i = 9
			Do
				' A left draw of 4 becomes 400, and with 8 on the right the stored product is 3
				' 200. The largest product is 1 000 × 9 = 9 000.
				LaListeDesQuestionGauche(i) = LaListeDesQuestionGauche(i) * 100
				LaListeDesSolutions.add (LaListeDesQuestionGauche(i) * LaListeDesQuestionDroite(i))

				i = i - 1
			Loop While i >= 0

			i = 0
			For Each ctl As Control In TableLayoutPanel1.Controls

				If TypeOf ctl Is label Then
					' Only the left factor goes through FormatNumber, since it can reach 1 000;
					' the single-digit right factor uses plain ToString.
					ctl.Text = String.Concat(FormatNumber(LaListeDesQuestionGauche(i), 0, TriState.True, TriState.False, TriState.True), " x ", LaListeDesQuestionDroite(i).ToString, " =")
					i = i + 1
				End If
			Next

			ExtendedTextbox1.Focus()

		End Sub
#End Region

#End Region

		End Class
