Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Additions"

#Region "C2ca06d"

    ''' <summary>
    ''' Builds C2ca06d with fixed bounds 0 and 10: ten questions "left = right + ?" where the answer
    ''' is the missing addend.
    ''' </summary>
    Private Sub C2ca06dToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca06dToolStripMenuItem.Click

        ' DirectCast throws InvalidCastException if the sender is not a ToolStripItem. The Handles
        ' clause ties this handler to one menu item.
        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca06d"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Décomposer un nombre inférieur à 10 sous forme additive." & vbCrLf &
                     "9 = 6 + ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        ' Runs before the bounds and lists are set, so it sees the previous exercise's state.
        Nettoyer()

        ' The box and the field are set together. The minimum checks of the adjustable exercises
        ' read the field, not the box.
        ExtendedTextboxMin.Text = "0"
        min = 0
        ExtendedTextboxMax.Text = "10"
        max = 10
        NbDigitsInDecimalPart = 0

        ' The bounds here are always 0 and 10, whatever the user typed before.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(min, max, 10, True)
        If Not CheckBoxMixTables.Checked Then
            ' Sort then Reverse gives descending order, e.g. 4, 9, 1 becomes 9, 4, 1. With
            ' CheckBoxMixTables ticked, the drawn order is kept.
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        ' This call only supplies the list. Every entry is replaced in the loop below, so this
        ' range never reaches the questions.
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' Each right number is redrawn with its own left number as upper bound, replacing the
            ' value drawn above.
            LaListeDesQuestionDroite(ind) = Utility.GenNbreEntier(0, LaListeDesQuestionGauche(ind))
            ' Answers are appended, not assigned, so the list must be empty before this loop or
            ' these ten answers land after older ones. The answer is left minus right, e.g. 9 = 6
            ' + ? gives 3.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - LaListeDesQuestionDroite(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' Labels are filled in the order of TableLayoutPanel1.Controls, skipping other
                ' control types. With more than ten labels in the panel, indCtrls would run past
                ' the ten questions and throw.
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " = " & LaListeDesQuestionDroite(indCtrls).ToString & " + ?"
                indCtrls = indCtrls + 1
            End If
        Next

        ' Focus goes to the first answer box only after every label is filled.
        ExtendedTextbox1.Focus()

    End Sub

#End Region

#Region "C2ca01b"

    ''' <summary>
    ''' Builds C2ca01b, take away 1, with adjustable bounds. The minimum is raised to 1, and if the
    ''' gap check fails the bounds fall back to 1 and 12.
    ''' </summary>
    Private Sub RetrancherUnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RetrancherUnToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca01b"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 1, en particulier pour les nombres inférieurs à 20." & vbCrLf &
                     "13 - 1 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        ' Runs before the minimum check, which reads min as the previous exercise left it.
        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 1), ajouter le traitement ici.
        If min < 1 Then
            ' min still holds whatever the previously chosen exercise left in it. After C2ca06d it
            ' is 0, so choosing this exercise next always shows this warning and raises it to 1.
            MessageBox.Show("Attention le minimum doit être au moins à 1.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "1"
            min = 1
        End If

        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(10) Then
            ' Both branches make the same call; only the bounds passed differ.
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        1, 1,
                        False, 1)
        Else 'forcer un écart de 10
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 10." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ' The fallback replaces both bounds, so a user minimum above 1 is reset as well and
            ' the user's maximum is dropped.
            ExtendedTextboxMin.Text = "1"
            min = 1
            ExtendedTextboxMax.Text = "12"
            max = 12

            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        1, 1,
                        False, 1)
        End If

    End Sub

#End Region

#Region "C2ca02f"

    ''' <summary>
    ''' Builds C2ca02f, even numbers minus 2. The minimum is at least 2; the fallback bounds are 2
    ''' and 22.
    ''' </summary>
    Private Sub ÀUnNombrePairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀUnNombrePairToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca02f"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 2, en particulier pour les nombres pairs inférieurs à 20." & vbCrLf &
                     "18 - 2 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 2), ajouter le traitement ici.
        If min < 2 Then
            ' min carries over between exercises. After C2ca06d (0) or the C2ca01b fallback (1)
            ' this warning shows and min becomes 2.
            MessageBox.Show("Attention le minimum doit être au moins à 2.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If


        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(20) Then
            ' The gap check runs after min has been raised to at least 2.
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(min, max, 10, True)
        Else 'forcer un écart de 20
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 20." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
            ExtendedTextboxMax.Text = "22"
            max = 22
            ' The list is drawn again from the fallback bounds 2 and 22.
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersPairs(min, max, 10, True)
        End If

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' The answer is the left number minus 2, e.g. 18 - 2 gives 16.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - 2)
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - 2 ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

#End Region

#Region "C2ca02g"

    ''' <summary>
    ''' Builds C2ca02g, odd numbers minus 2, with the same bound rules and fallback as C2ca02f.
    ''' </summary>
    Private Sub ÀUnNombreImpairToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀUnNombreImpairToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca02g"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 2, en particulier pour les nombres impairs inférieurs à 20." & vbCrLf &
                     "13 - 2 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 2), ajouter le traitement ici.
        If min < 2 Then
            MessageBox.Show("Attention le minimum doit être au moins à 2.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If


        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(20) Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersImpairs(min, max, 10, True)
        Else 'forcer un écart de 20
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 20." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
            ExtendedTextboxMax.Text = "22"
            max = 22
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersImpairs(min, max, 10, True)
        End If

        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' Odd left numbers give odd answers, e.g. 13 - 2 gives 11.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - 2)
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - 2 ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

#End Region

#Region "C2ca02h"

    ''' <summary>
    ''' Builds C2ca02h, any number minus 2. The minimum is at least 2; the fallback bounds are 2 and
    ''' 12.
    ''' </summary>
    Private Sub ÀUnNombreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀUnNombreToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca02h"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 2 à un nombre quelconque." & vbCrLf &
                     "57 - 2 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 2), ajouter le traitement ici.
        If min < 2 Then
            MessageBox.Show("Attention le minimum doit être au moins à 2.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
        End If

        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(10) Then
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        2, 2,
                        False, 1)
        Else 'forcer un écart de 10
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 10." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "2"
            min = 2
            ExtendedTextboxMax.Text = "12"
            max = 12

            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        2, 2,
                        False, 1)
        End If

    End Sub

#End Region

#Region "C2ca02i"

    ''' <summary>
    ''' Builds C2ca02i, multiples of five minus 5. The minimum is at least 5, the gap is checked
    ''' against 50, and the fallback bounds are 5 and 55.
    ''' </summary>
    Private Sub ÀUnMultipleDe5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀUnMultipleDe5ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca02i"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 5, en particulier pour les nombres multiples de cinq inférieurs à 20." & vbCrLf &
                     "55 - 5 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 5), ajouter le traitement ici.
        If min < 5 Then
            ' min carries over. After a take-away-1 or take-away-2 fallback (min 1 or 2) this
            ' warning shows and min becomes 5.
            MessageBox.Show("Attention le minimum doit être au moins à 5.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "5"
            min = 5
        End If


        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(50) Then
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        Else 'forcer un écart de 50
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 50." & vbCrLf & "Augmente d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "5"
            min = 5
            ExtendedTextboxMax.Text = "55"
            max = 55
            ' The list is drawn again from the fallback bounds 5 and 55.
            LaListeDesQuestionGauche = Utility.GenArrayNbresEntiersMultipleDeCinq(min, max, 10, True)
        End If


        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' E.g. 55 - 5 gives 50.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - 5)
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - 5 ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

#End Region

#Region "C2ca02j"

    ''' <summary>
    ''' Builds C2ca02j, any number minus 5. The minimum is at least 5; the fallback bounds are 5 and
    ''' 15.
    ''' </summary>
    Private Sub ÀUnNombreToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ÀUnNombreToolStripMenuItem1.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca02j"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 5, en particulier pour les nombres inférieurs à 20." & vbCrLf &
                     "57 - 5 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 5), ajouter le traitement ici.
        If min < 5 Then
            MessageBox.Show("Attention le minimum doit être au moins à 5.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "5"
            min = 5
        End If

        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(10) Then
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        5, 5,
                        False, 1)
        Else 'forcer un écart de 10
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 10." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "5"
            min = 5
            ExtendedTextboxMax.Text = "15"
            max = 15
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        5, 5,
                        False, 1)
        End If

    End Sub

#End Region

#Region "C2ca03c"

    ''' <summary>
    ''' Builds C2ca03c, minus 10. The minimum is at least 10; the fallback bounds are 10 and 20.
    ''' </summary>
    Private Sub Retrancher10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Retrancher10ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca03c"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 10." & vbCrLf &
                     "57 - 10 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 10), ajouter le traitement ici.
        If min < 10 Then
            MessageBox.Show("Attention le minimum doit être au moins à 10.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "10"
            min = 10
        End If

        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(10) Then
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        10, 10,
                        False, 1)
        Else 'forcer un écart de 10
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 10." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "10"
            min = 10
            ExtendedTextboxMax.Text = "20"
            max = 20
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        10, 10,
                        False, 1)
        End If

    End Sub
#End Region

#Region "C2ca03d"

    ''' <summary>
    ''' Builds C2ca03d, minus 100. The minimum is at least 100; the fallback bounds are 100 and 120.
    ''' </summary>
    Private Sub Retrancher100ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Retrancher100ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca03d"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher 100." & vbCrLf &
                     "257 - 100 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = True ' les bornes sont réglables. Les valeurs max et min peuvent être réajustées.

        Nettoyer()
        NbDigitsInDecimalPart = 0

        'si le minimum de cet exo doit être contraint (toujours supérieur à 100), ajouter le traitement ici.
        If min < 100 Then
            MessageBox.Show("Attention le minimum doit être au moins à 100.", "ATTENTION", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "100"
            min = 100
        End If

        'vérification de l'écart
        If IsEcartSuffisantEntreMinEtMax(10) Then
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        100, 100,
                        False, 1)
        Else 'forcer un écart de 10
            MessageBox.Show("L'écart entre les bornes doit être supérieur à 10." & vbCrLf & "Modifie d'abord la borne supérieure.", "Réglage des bornes.", MessageBoxButtons.OK)
            ExtendedTextboxMin.Text = "100"
            min = 100
            ExtendedTextboxMax.Text = "120"
            max = 120
            CalculerPairQuestionReponse(min, max,
                        True, "-",
                        100, 100,
                        False, 1)
        End If

    End Sub

#End Region

#Region "C2ca05c"
    ''' <summary>
    ''' Builds C2ca05c with fixed ranges: the units cancel, as in 27 - 7.
    ''' </summary>
    Private Sub C2ca05cToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca05cToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca05c"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Calculer des différences du type :" & vbCrLf &
                     "27 - 7 = ?.")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(0, 9, 10, True)

        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' The sort above ran on the tens before the units were added, so the descending order
            ' follows the tens only. E.g. tens 2 and units 7 give 27 - 7, answer 20.
            LaListeDesQuestionGauche(ind) = LaListeDesQuestionGauche(ind) * 10 + LaListeDesQuestionDroite(ind)
            ' The answer equals the tens times 10, since the units were added to the left number
            ' only.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - LaListeDesQuestionDroite(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - " & LaListeDesQuestionDroite(indCtrls).ToString & " ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "C2ca05d"
    ''' <summary>
    ''' Builds C2ca05d with fixed ranges: a two-digit number taken from hundreds plus itself, as in
    ''' 237 - 37.
    ''' </summary>
    Private Sub C2ca05dToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca05dToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca05d"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Calculer des différences du type :" & vbCrLf &
                     "237 – 37 = ?.")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(10, 99, 10, True)

        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' E.g. hundreds 2 and 37 give 237 - 37, answer 200. A hundreds value of 0 gives a
            ' question such as 37 - 37 with answer 0.
            LaListeDesQuestionGauche(ind) = LaListeDesQuestionGauche(ind) * 100 + LaListeDesQuestionDroite(ind)
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - LaListeDesQuestionDroite(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - " & LaListeDesQuestionDroite(indCtrls).ToString & " ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "C2ca06e"
    ''' <summary>
    ''' Builds C2ca06e: the difference of two multiples of ten, larger first after the comparison
    ''' below.
    ''' </summary>
    Private Sub C2ca06eToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca06eToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca06e"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher entre elles des dizaines." & vbCrLf &
                     "80 - 50 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' No sort follows, so CheckBoxMixTables has no effect on this exercise.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)

        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' The comparison is made on the single digits, before scaling. Scaling by 10 keeps
            ' their order, e.g. 8 and 5 become 80 - 50, answer 30.
            If Not IsDSmallerThanG(LaListeDesQuestionDroite(ind), LaListeDesQuestionGauche(ind)) Then
                SwapDandG(LaListeDesQuestionDroite(ind), LaListeDesQuestionGauche(ind))
            End If

            LaListeDesQuestionGauche(ind) = LaListeDesQuestionGauche(ind) * 10
            LaListeDesQuestionDroite(ind) = LaListeDesQuestionDroite(ind) * 10
            ' Both sides are scaled before the difference, so the answer is a multiple of 10.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - LaListeDesQuestionDroite(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " - " & LaListeDesQuestionDroite(indCtrls).ToString & " ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub
#End Region

#Region "C2ca06f"
    ''' <summary>
    ''' Builds C2ca06f: the difference of two multiples of a hundred, printed with digit grouping.
    ''' </summary>
    Private Sub C2ca06fToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca06fToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca06f"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Retrancher entre elles des centaines." & vbCrLf &
                     "800 - 500 = ?")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' No sort follows here either, so CheckBoxMixTables has no effect on this exercise.
        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(1, 10, 10, True)
        LaListeDesQuestionDroite = Utility.GenArrayNbresEntiers(1, 10, 10, True)

        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            If Not IsDSmallerThanG(LaListeDesQuestionDroite(ind), LaListeDesQuestionGauche(ind)) Then
                SwapDandG(LaListeDesQuestionDroite(ind), LaListeDesQuestionGauche(ind))
            End If

            LaListeDesQuestionGauche(ind) = LaListeDesQuestionGauche(ind) * 100
            LaListeDesQuestionDroite(ind) = LaListeDesQuestionDroite(ind) * 100
            ' Both sides are scaled before the difference, so the answer is a multiple of 100.
            LaListeDesSolutions.Add(LaListeDesQuestionGauche(ind) - LaListeDesQuestionDroite(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ' FormatNumber with GroupDigits set to True adds the culture's thousands
                ' separator, so a drawn 10 shows as 1,000 or 1 000 depending on culture. Values
                ' below 1000 print unchanged.
                ctrl.Text = FormatNumber(LaListeDesQuestionGauche(indCtrls), 0, TriState.True, TriState.False, TriState.True).ToString & " - " & FormatNumber(LaListeDesQuestionDroite(indCtrls), 0, TriState.True, TriState.False, TriState.True).ToString & " ="
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub
#End Region

#End Region

#Region "Compléments"

#Region "C2ca07"

    ''' <summary>
    ''' Builds C2ca07 with fixed arguments; the bound boxes are not touched.
    ''' </summary>
    Private Sub Décomposer10Avec5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Décomposer10Avec5ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca07"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Décomposer un nombre inférieur à 10 à l’aide du nombre 5." & vbCrLf &
                     "5 + ? = n avec n < 10.")

        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' Fixed values are passed directly. The min and max fields and the bound boxes keep the
        ' previous exercise's values, and the next adjustable exercise checks those.
        CalculerPairQuestionReponse(5, 5, False, "+", 5, 9, False, 2)

    End Sub

#End Region

#Region "C2ca08"

    ''' <summary>
    ''' Builds C2ca08 with fixed arguments; the bound boxes are not touched.
    ''' </summary>
    Private Sub Décomposer20Avec10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Décomposer20Avec10ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca08"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Décomposer un nombre compris entre 10 et 20 à l’aide du nombre 10." & vbCrLf &
                     "10 + ? = n avec n < 20.")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        ' As above, min and max keep the previous exercise's values.
        CalculerPairQuestionReponse(10, 10, False, "+", 10, 20, False, 2)

    End Sub

#End Region

#Region "C2ca09a"

    ''' <summary>
    ''' Builds C2ca09a, complements to 10, with fixed arguments.
    ''' </summary>
    Private Sub ComplémentsÀ10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComplémentsÀ10ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca09a"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Connaître les compléments à 10." & vbCrLf &
                     "7 + ? = 10")

        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        CalculerPairQuestionReponse(1, 10, True, "+", 10, 10, False, 2)

    End Sub

#End Region

#Region "C2ca09b"

    ''' <summary>
    ''' Builds C2ca09b, complements to 20, with fixed arguments.
    ''' </summary>
    Private Sub ComplémentsÀ20ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComplémentsÀ20ToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca09b"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Connaître les compléments à 20." & vbCrLf &
                     "7 + ? = 20")

        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        CalculerPairQuestionReponse(1, 20, True, "+", 20, 20, False, 2)

    End Sub

#End Region

#Region "C2ca09c"

    ''' <summary>
    ''' Builds C2ca09c, complements to 100 from whole tens, e.g. 30 + ? = 100.
    ''' </summary>
    Private Sub C2ca09cToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles C2ca09cToolStripMenuItem.Click

        MenuClique = DirectCast(sender, System.Windows.Forms.ToolStripItem) ' mémorise le bouton cliqué

        AddHandler ButtonGenerer.Click, AddressOf Menu_Click
        LabelMenuClique.Text = sender.ToString 'on affiche le texte du menu cliqué
        ButtonGenerer.Visible = True

        'nomenclature
        sIdExo = "C2ca09c"
        'formulation de la consigne
        sConsigne = (sIdExo & vbCrLf &
                     "Connaître les compléments à 100 du type :" & vbCrLf &
                     "30 + ? = 100.")
        LabelArdoise.Text = sConsigne

        'changer le comportement du bouton generer menu
        MinMaxEnabled = False ' les bornes ne sont pas réglables. L'utilisateur ne peut pas changer les valeurs max et min

        Nettoyer()
        NbDigitsInDecimalPart = 0

        LaListeDesQuestionGauche = Utility.GenArrayNbresEntiers(0, 9, 10, True)
        If Not CheckBoxMixTables.Checked Then
            LaListeDesQuestionGauche.Sort()
            LaListeDesQuestionGauche.Reverse()
        End If
        'calcul des réponses
        For ind As Integer = 9 To 0 Step -1
            ' Scaling after the sort keeps the descending order. E.g. 3 becomes 30, answer 70; a
            ' drawn 0 gives 0 + ? = 100 with answer 100.
            LaListeDesQuestionGauche(ind) = LaListeDesQuestionGauche(ind) * 10
            LaListeDesSolutions.Add(100 - LaListeDesQuestionGauche(ind))
        Next

        'Ecrire toutes les questions dans la fenêtre
        Dim indCtrls As Integer = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            If TypeOf ctrl Is Label Then
                ctrl.Text = LaListeDesQuestionGauche(indCtrls).ToString & " + ? = 100 "
                indCtrls = indCtrls + 1
            End If
        Next

        ExtendedTextbox1.Focus()

    End Sub

#End Region

#End Region

End Class
