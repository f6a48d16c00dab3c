' Frm_Main sets up one halving drill and a series of cycle-3 addition drills, with one menu
' handler per exercise. Each handler stores the clicked menu item and wires ButtonGenerer to
' Menu_Click. It writes the exercise id and instruction to LabelArdoise, calls Nettoyer, then
' fills LaListeDesQuestionGauche, LaListeDesQuestionDroite and LaListeDesSolutions, either inline
' or through CalculerPairQuestionReponse. The inline handlers write one question into each Label
' of TableLayoutPanel1 and focus ExtendedTextbox1. Handlers that enable the min/max bounds first
' raise min and max to a floor that matches the place value being added.
Partial Public Class Frm_Main
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Builds ten halving questions on whole tens: it draws values from 1 to 10, scales them to
	''' 10..100 and stores half of each. For example, 7 becomes 70 with answer 35.
	''' </summary>
	Private Sub NombreEntiersDeDizainesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NombreEntiersDeDizainesToolStripMenuItem.Click
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		' The clicked item is kept in MenuClique before the generate button is shown, and that
		' button's click goes to Menu_Click.
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
        ButtonGenerer.Visible = true

		' The exercise id starts the instruction text, so it appears on the first line of
		' LabelArdoise.
		sIdExo = "C2cr07b"
		sConsigne = sIdExo & vbNewLine & "Calculer les moitiés de nombres inférieurs à 100 : nombres entiers de dizaines."
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = false

		' Nettoyer runs before the lists are rebuilt; below, solutions are only ever appended with
		' Add.
		Nettoyer()
		' Zero decimal digits, because every answer in this drill is a whole number.
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,10,10,true)
		' When mixing is off, Sort followed by Reverse leaves the draws in descending order, and
		' scaling by 10 afterwards keeps that order.
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if

		' The loop runs from index 9 down to 0, so solutions are appended in reverse question
		' order: LaListeDesSolutions(0) belongs to question index 9. Indexing up to 9 needs the
		' generator to return at least ten entries.
		for i As Integer = 9 to 0 Step -1
			LaListeDesQuestionGauche(i) *= 10 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			' The / operator is floating-point division, but every value is a multiple of 10, so
			' each half is whole, from 5 to 50.
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i)/2)
		next i

		Dim c As Integer = 0
		' Controls are walked in collection order and only Labels advance c, so the nth Label gets
		' question n even when other controls sit between them. There must be no more Labels than
		' questions.
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = "La moitié de " & LaListeDesQuestionGauche(c).ToString & " ?"
				c += 1
			end if
		Next lab

		' Moves input focus to the answer box so typing can start straight away.
		ExtendedTextbox1.focus()

	End Sub

	''' <summary>
	''' Only opens Dialog1 modally; no exercise state is touched.
	''' </summary>
	Private Sub TablesPlusToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TablesPlusToolStripMenuItem.Click
		Dialog1.ShowDialog

	End Sub
	
	''' <summary>
	''' Addition-table drill delegated to CalculerPairQuestionReponse, with both ranges given as 1
	''' to 10 and the + operator, instead of building the lists inline.
	''' </summary>
	Private Sub C3ca01aToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca01aToolStripMenuItem.Click
	'C3ca01a

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca01a"
		sConsigne = sIdExo & vbNewLine & "Maîtriser le répertoire additif (tables d’addition) : sommes de deux nombres inférieurs à 10 du type :" & _
		vbNewLine & "7 + 4 = ?"
		LabelArdoise.Text = sConsigne
		' The bounds stay disabled because the operand ranges are fixed in the call below.
		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		CalculerPairQuestionReponse(1, 10, true, "+", 1, 10, true, 1)


	End Sub


	''' <summary>
	''' Tens plus tens: both operands are drawn from 0 to 9 and scaled by 10. For example, 4 and 7
	''' give 40 + 70 with answer 110, and sums run from 0 to 180.
	''' </summary>
	Private Sub C3ca02aToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02aToolStripMenuItem.Click
	'C3ca02a
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca02a"
		sConsigne = sIdExo & vbNewLine & "Ajouter entre elles des dizaines." & vbNewLine & "20 + 30 = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0,9,10,true)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		' Only the left list is ordered; the right list keeps its drawn order, so pairs are not
		' matched by size.
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0,9,10,true)
	
		for i As Integer = 9 to 0 Step -1
			LaListeDesQuestionGauche(i) *= 10 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			LaListeDesQuestionDroite(i) *= 10
			' Both operands are scaled before the sum is taken, so the stored answer is the real
			' total, not a count of tens.
			LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
		next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = LaListeDesQuestionGauche(c).ToString & " + " & LaListeDesQuestionDroite(c).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Same construction as the tens drill with a factor of 100: 3 and 5 give 300 + 500 = 800, and
	''' sums reach at most 2 000.
	''' </summary>
	Private Sub C3ca02bToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02bToolStripMenuItem.Click
	'C3ca02b
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca02b"
		sConsigne = sIdExo & vbNewLine & "Ajouter entre elles des centaines." & vbNewLine & "200 + 300 = ?"
		LabelArdoise.Text = sConsigne
	  
		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0,9,10,true)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0,9,10,true)
	
		for i As Integer = 9 to 0 Step -1
			' A factor of 100 turns each 0..9 draw into 0..900.
			LaListeDesQuestionGauche(i) *= 100 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			LaListeDesQuestionDroite(i) *= 100
			LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
		next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = LaListeDesQuestionGauche(c).ToString & " + " & LaListeDesQuestionDroite(c).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Thousands drill: operands are drawn from 1 to 10 and scaled by 1000, giving values from 1
	''' 000 to 10 000. For example, 2 and 3 give 2 000 + 3 000 = 5 000.
	''' </summary>
	Private Sub C3ca02cToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca02cToolStripMenuItem.Click
	'C3ca02c

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca02c"
		sConsigne = sIdExo & vbNewLine & "Ajouter entre eux des milliers." & vbNewLine & "2 000 + 3 000 = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,10,10,true)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1,10,10,true)
	
		for i As Integer = 9 to 0 Step -1
			LaListeDesQuestionGauche(i) *= 1000 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			LaListeDesQuestionDroite(i) *= 1000
			LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
		next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                ' FormatNumber is called with no decimals and digit grouping on, so thousands
                ' print with the current culture's group separator. The IncludeLeadingDigit flag
                ' has no visible effect on whole numbers.
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.False, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.False, TriState.False, TriState.True).ToString & " ="
	  
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Mixed place values: the left operand counts hundreds (1..10 times 100) and the right counts
	''' tens (1..10 times 10). For example, 2 and 7 give 200 + 70 = 270; a draw of 10 yields 1 000
	''' or 100.
	''' </summary>
	Private Sub C3ca03aToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca03aToolStripMenuItem.Click
	'C3ca03a

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca03a"
		sConsigne = sIdExo & vbNewLine & "Calculer, avec des nombres entiers, des sommes du type : " & vbNewLine & "200 + 70 = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,10,10,true)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1,10,10,true)
	
		for i As Integer = 9 to 0 Step -1
			LaListeDesQuestionGauche(i) *= 100 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			LaListeDesQuestionDroite(i) *= 10
			LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
		next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Thousands plus a small number: the left operand is 1..10 times 1000, and the right is drawn
	''' from 10 to 999 and left unscaled. For example, 3 and 452 give 3 000 + 452 = 3 452.
	''' </summary>
	Private Sub C3ca03bToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca03bToolStripMenuItem.Click
	'C3ca03b
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca03b"
		sConsigne = sIdExo & vbNewLine & "Calculer, avec des nombres entiers, des sommes du type : " & vbNewLine & "2 000 + 37 = ?"
		LabelArdoise.Text = sConsigne

		MinMaxEnabled = false

		Nettoyer()
		NbDigitsInDecimalPart = 0

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,10,10,true)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10,999,10,true)
	
		for i As Integer = 9 to 0 Step -1
			LaListeDesQuestionGauche(i) *= 1000 ' On perd en cohérence dans la méthode, mais on gagne en lisibilité...
			' Only the left operand is scaled here, because the right range already holds final
			' values.
			LaListeDesSolutions.Add(LaListeDesQuestionDroite(i) + LaListeDesQuestionGauche(i))
		next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	
	''' <summary>
	''' Units added to a number bounded by the user's min and max, with the left operand chosen from
	''' the right operand's digits through the Utility helpers.
	''' </summary>
	Private Sub C3ca04aToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04aToolStripMenuItem.Click
	'C3ca04a

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca04a"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) d’unités à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "8 + n = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		' Bounds with min below 10 are reset to 10..20 in both the fields and the text boxes. A
		' min of 10 or more is kept unchanged, together with whatever max was set.
		if min < 10 then 
			MessageBox.Show("La borne inférieure doit faire au moins 10.", "Réglages des bornes", MessageBoxButtons.OK)
			ExtendedTextboxMin.Text = "10"
			min = 10

			ExtendedTextboxMax.Text = "20"
			max = 20
		end if

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,9,10,false)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		' Right operands come from the possibly adjusted min..max range, which is why the bound
		' check has to run before this line.
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min,max,10,false)

		For i As Integer = 9 To 0 Step -1
			' Each left operand is set from the right operand at the same index: place 1 and that
			' operand go to TrouverLeChiffreDes, and its result goes to FindSansRetenueAdd.
			LaListeDesQuestionGauche(i) = Utility.FindSansRetenueAdd( Utility.TrouverLeChiffreDes(1, LaListeDesQuestionDroite(i)))
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
		Next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Tens variant of the no-carry drill: the bound floor is 100..200, the digit helper is asked
	''' about place 10, and its result is scaled by 10.
	''' </summary>
	Private Sub C3ca04bToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04bToolStripMenuItem.Click
	'C3ca04b

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true


		sIdExo = "C3ca04b"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de dizaines à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "80 + n = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		if min < 100 then 
			MessageBox.Show("La borne inférieure doit faire au moins 100.", "Réglages des bornes", MessageBoxButtons.OK)
			ExtendedTextboxMin.Text = "100"
			min = 100

			ExtendedTextboxMax.Text = "200"
			max = 200
		end if

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,9,10,false)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min,max,10,false)

		For i As Integer = 9 To 0 Step -1
			LaListeDesQuestionGauche(i) = Utility.FindSansRetenueAdd( Utility.TrouverLeChiffreDes(10, LaListeDesQuestionDroite(i)))
			' Scaling after the helper call turns a digit count into tens. If the helper gave 3
			' and the right operand were 245, the question would be 30 + 245 with a stored answer
			' of 275.
			LaListeDesQuestionGauche(i) *= 10
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
		Next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end If
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Hundreds variant: the bound floor is 1 000..2 000, the helper is queried at place 100, and
	''' the result is scaled by 100.
	''' </summary>
	Private Sub C3ca04cToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04cToolStripMenuItem.Click
	'C3ca04c
	
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca04c"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de centaines à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "800 + n = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		
		if min < 1000 then 
			MessageBox.Show("La borne inférieure doit faire au moins 1000.", "Réglages des bornes", MessageBoxButtons.OK)
			' The text box shows the grouped form, while the field holds the plain integer.
			ExtendedTextboxMin.Text = "1 000"
			min = 1000

			ExtendedTextboxMax.Text = "2 000"
			max = 2000
		end if

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,9,10,false)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min,max,10,false)

		For i As Integer = 9 To 0 Step -1
			LaListeDesQuestionGauche(i) = Utility.FindSansRetenueAdd( Utility.TrouverLeChiffreDes(100, LaListeDesQuestionDroite(i)))
			LaListeDesQuestionGauche(i) *= 100
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
		Next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Thousands variant: the bound floor is 10 000..20 000, the helper is queried at place 1000,
	''' and the result is scaled by 1000.
	''' </summary>
	Private Sub C3ca04dToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04dToolStripMenuItem.Click
	'C3ca04d

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca04d"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de milliers à un nombre quelconque, dans des cas sans retenue." & vbNewLine & "8 000 + n = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		
		if min < 10000 then 
			MessageBox.Show("La borne inférieure doit faire au moins 10 000.", "Réglages des bornes", MessageBoxButtons.OK)
			ExtendedTextboxMin.Text = "10 000"
			min = 10000

			ExtendedTextboxMax.Text = "20 000"
			max = 20000
		end if

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,9,10,false)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min,max,10,false)

		For i As Integer = 9 To 0 Step -1
			LaListeDesQuestionGauche(i) = Utility.FindSansRetenueAdd( Utility.TrouverLeChiffreDes(1000, LaListeDesQuestionDroite(i)))
			LaListeDesQuestionGauche(i) *= 1000
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
		Next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                ' Both operands are printed with grouping, so values such as 12 345 stay readable
                ' next to the added thousands.
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	''' <summary>
	''' Units-with-carry drill delegated to CalculerPairQuestionReponse. The bound check runs first,
	''' so the call receives the adjusted min and max.
	''' </summary>
	Private Sub C3ca04eToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04eToolStripMenuItem.Click
	'C3ca04e

		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca04e"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) d’unités à un nombre quelconque, dans des cas avec retenue." & vbNewLine & "8 + 7 = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		if min < 10 then 
			MessageBox.Show("La borne inférieure doit faire au moins 10.", "Réglages des bornes", MessageBoxButtons.OK)
			ExtendedTextboxMin.Text = "10"
			min = 10

			ExtendedTextboxMax.Text = "20"
			max = 20
		end if

		' Left range 0..9 for the units added, and the right range is taken from the current
		' bounds.
		CalculerPairQuestionReponse(0, 9, true, "+", min, max , true, 1)

	End Sub
	''' <summary>
	''' Tens with carry: the left operand is drawn from 1 to 9 and scaled by 10, and the right
	''' operand comes from min..max. No digit helper is used, so carries are not excluded; for
	''' example, 80 + 145 = 225 carries in the tens.
	''' </summary>
	Private Sub C3ca04fToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C3ca04fToolStripMenuItem.Click
	'C3ca04f
		
		MenuClique = CType(sender, System.Windows.Forms.ToolStripItem)
		AddHandler ButtonGenerer.Click, AddressOf Menu_Click
		LabelMenuClique.Text = sender.ToString()
		ButtonGenerer.Visible = true

		sIdExo = "C3ca04f"
		sConsigne = sIdExo & vbNewLine & "Ajouter un nombre entier (inférieur à dix) de dizaines à un nombre quelconque, dans des cas avec retenue." & vbNewLine & "80 + n = ?"
		LabelArdoise.Text = sConsigne
		MinMaxEnabled = true

		Nettoyer()
		NbDigitsInDecimalPart = 0
		' Same floor as the no-carry tens drill: bounds below 100 become 100..200.
		if min < 100 then 
			MessageBox.Show("La borne inférieure doit faire au moins 100.", "Réglages des bornes", MessageBoxButtons.OK)
			ExtendedTextboxMin.Text = "100"
			min = 100

			ExtendedTextboxMax.Text = "200"
			max = 200
		end if

		LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1,9,10,false)
		if not(CheckBoxMixTables.checked) then
			LaListeDesQuestionGauche.Sort()
			LaListeDesQuestionGauche.Reverse()
		end if
		LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(min,max,10,true)

		For i As Integer = 9 To 0 Step -1
			' Scaling happens after the optional sort, so descending order is kept; as elsewhere,
			' solutions are appended from index 9 down to 0.
			LaListeDesQuestionGauche(i) *= 10
			LaListeDesSolutions.Add(LaListeDesQuestionGauche(i) + LaListeDesQuestionDroite(i))
		Next i

		Dim c As Integer = 0
		For Each lab as Control In TableLayoutPanel1.Controls
            if TypeOf lab is Label then
                ' Questions are written in label order from index 0, while LaListeDesSolutions was
                ' filled from index 9 downward.
                lab.Text = FormatNumber(LaListeDesQuestionGauche(c),0, TriState.True, TriState.False, TriState.True).ToString & " + " & FormatNumber(LaListeDesQuestionDroite(c),0, TriState.True, TriState.False, TriState.True).ToString & " ="
				c += 1
			end if
		Next lab

		ExtendedTextbox1.focus()

	End Sub
	

End Class
