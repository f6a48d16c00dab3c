' Code shared by the main exercise form: it grades the ten answer boxes, resets the form before a
' new set of questions, keeps the min and max boxes inside their bounds with a fixed gap, formats
' typed answers, colours the grid rows and handles the menu items. Grading reads
' LaListeDesSolutions and NbDigitsInDecimalPart, which Nettoyer clears and resets, so each
' exercise must refill them after calling Nettoyer. Min and max are kept both in the text boxes
' and in the min and max fields; VerifierValiditerDeMinEtMax and Nettoyer copy the boxes into the
' fields.
Imports System.ComponentModel
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub ButtonVerifier_Click(sender As Object, e As EventArgs) Handles ButtonVerifier.Click
        Reussite = 0
        For Each ctrl As Control In TableLayoutPanel1.Controls
            ' Only ExtendedTextbox controls holding non-empty numeric text are graded; empty or
            ' non-numeric boxes keep their colour and do not add to Reussite.
            If TypeOf (ctrl) Is ExtendedTextbox AndAlso (Not String.IsNullOrEmpty(ctrl.Text) And IsNumeric(ctrl.Text)) Then
                ' Tag holds the question's 1-based position, so Tag "3" is checked against
                ' LaListeDesSolutions(2), rounded to NbDigitsInDecimalPart decimals.
                If CDbl(ctrl.Text) = FormatNumber(LaListeDesSolutions(CInt(ctrl.Tag) - 1), NbDigitsInDecimalPart, True, False, True) Then
                    ctrl.ForeColor = Color.Green
                    Reussite += 1
                Else
                    ctrl.ForeColor = Color.Red
                End If
            End If
        Next
        ' The score is out of ten boxes: 7 correct answers gives 7 / 10 * 100 = 70 %.
        LabelScore.Text = CStr(Reussite / (10) * 100) & " % de réussite."
        ' In evaluation mode both buttons are locked after one check, so answers can be neither
        ' rechecked nor replaced by a new set.
        If ModeÉvaluationToolStripMenuItem.Checked Then
            ButtonVerifier.Enabled = False
            ButtonGenerer.Enabled = False
        Else
            ButtonVerifier.Enabled = True
            ButtonGenerer.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' MenuClique must be set before this runs, since the stored item is clicked again.
    ''' </summary>
    Private Sub Menu_Click(sender As Object, e As EventArgs)
        MenuClique.PerformClick()
    End Sub
    Private Sub Nettoyer()
        ' Exercises that use decimals must set the digit count again after this reset, since
        ' grading rounds solutions to it.
        NbDigitsInDecimalPart = 0
        If MinMaxEnabled Then
            GroupBoxTailleNbres.Enabled = True
        Else
            GroupBoxTailleNbres.Enabled = False
        End If
        LaListeDesQuestionDroite.Clear()
        LaListeDesQuestionGauche.Clear()
        LaListeDesSolutions.Clear()
        ' Every control in the grid is blanked and set back to black, undoing the green or red
        ' from the last check.
        For Each ctrl As Control In TableLayoutPanel1.Controls
            ctrl.Text = ""
            ctrl.ForeColor = Color.Black
        Next
        ButtonVerifier.Enabled = True
        ' « Générer » regenerates through ButtonGenerer_Click alone: the Menu_Click that the exercise has just added is
        ' taken off again, so one click builds the questions once, whatever menu choices came before.
        RemoveHandler ButtonGenerer.Click, AddressOf Menu_Click
        ' The fields take whatever the boxes hold at this point, so the boxes must already contain
        ' integers.
        min = CInt(ExtendedTextboxMin.Text)
        max = CInt(ExtendedTextboxMax.Text)
    End Sub
    Private Function IsDSmallerThanG(D As Integer, G As Integer) As Boolean
        Return (D <= G)
    End Function
    Private Sub SwapDandG(ByRef D As Integer, ByRef G As Integer)
        Dim tmp As Integer = D
        D = G
        G = tmp
    End Sub
    Private Function IsNbDroiteSmallerThanMin() As Boolean
        Return (NbDroite <= min)
    End Function
    Private Function IsMinSmallerThanMax() As Boolean
        ' Same test as IsEcartSuffisantEntreMinEtMax with iEcartEntreBornes as the gap.
        Return (min <= max - iEcartEntreBornes)
    End Function
    Private Function IsNbDroiteSmallerThanMinAndMinSmallerThanMax() As Boolean
        ' A zero NbDroite always gives False, whatever min and max are.
        If Not (NbDroite = 0) Then
            If IsNbDroiteSmallerThanMin() And (min <= max - iEcartEntreBornes) Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub VerifierValiditerDeMinEtMax(sender As Object, e As EventArgs)
        ' Both boxes inside [iBorneInf, iBorneSup]: only the gap is enforced, by moving the box
        ' the user did not just edit.
        If CInt(ExtendedTextboxMin.Text) >= iBorneInf And CInt(ExtendedTextboxMax.Text) <= iBorneSup Then
            If CInt(ExtendedTextboxMin.Text) > CInt(ExtendedTextboxMax.Text) - iEcartEntreBornes Then
                If sender Is ExtendedTextboxMax Then 'verifier si on test bien le focus sur le max et modifie donc le min
                    ' If max minus the gap would fall below iBorneInf, both boxes are reset to the
                    ' lowest allowed pair.
                    If (CInt(ExtendedTextboxMax.Text) - iEcartEntreBornes) < iBorneInf Then
                        ExtendedTextboxMin.Text = iBorneInf.ToString
                        ExtendedTextboxMax.Text = iBorneInf + iEcartEntreBornes
                    Else
                        ' For example, with a gap of 10 and bounds that allow it, max 45 and min
                        ' 40 leave min set to 35.
                        ExtendedTextboxMin.Text = CStr(CInt(ExtendedTextboxMax.Text) - iEcartEntreBornes)
                    End If
                ElseIf sender Is ExtendedTextboxMin Then 'verifier si on test bien le focus sur le min et modifie donc le max
                    If (CInt(ExtendedTextboxMin.Text) + iEcartEntreBornes) > iBorneSup Then
                        ExtendedTextboxMax.Text = iBorneSup.ToString
                        ExtendedTextboxMin.Text = iBorneSup - iEcartEntreBornes
                    Else
                        ExtendedTextboxMax.Text = CStr(CInt(ExtendedTextboxMin.Text) + iEcartEntreBornes)
                    End If
                End If
            End If
        Else
            ' A box outside its bound is set to that bound, then the check runs again so the gap
            ' rule is applied to the new value.
            If sender Is ExtendedTextboxMax Then
                ExtendedTextboxMax.Text = (iBorneSup)
            ElseIf sender Is ExtendedTextboxMin Then
                ExtendedTextboxMin.Text = CStr(iBorneInf)
            End If

            VerifierValiditerDeMinEtMax(sender, e)
        End If
        max = CInt(ExtendedTextboxMax.Text)
        min = CInt(ExtendedTextboxMin.Text)
        ' Both boxes are shown as whole numbers with group separators of the current culture.
        ExtendedTextboxMax.Text = FormatNumber(ExtendedTextboxMax.Text, 0, True, False, True)
        ExtendedTextboxMin.Text = FormatNumber(ExtendedTextboxMin.Text, 0, True, False, True)
    End Sub
    Private Sub FormaterReponse(sender As Object, e As EventArgs) Handles ExtendedTextbox1.Validating, ExtendedTextbox10.Validating, ExtendedTextbox9.Validating, ExtendedTextbox8.Validating, ExtendedTextbox7.Validating, ExtendedTextbox6.Validating, ExtendedTextbox5.Validating, ExtendedTextbox4.Validating, ExtendedTextbox3.Validating, ExtendedTextbox2.Validating
        Dim objet As ExtendedTextbox = CType(sender, ExtendedTextbox)
        If Not String.IsNullOrEmpty(objet.Text) Then
            If IsNumeric(objet.Text) Then
                ' Keeps up to four decimals and groups thousands, so 1234.56789 is shown as
                ' 1234.5679 with the culture's separators.
                objet.Text = Format(CDbl(objet.Text), "#,##0.####")
            End If
        End If
    End Sub

    Private Function IsMinBigger(taille As Integer) As Boolean
        Return (min > taille)
    End Function
    Private Function IsEcartSuffisantEntreMinEtMax(ecart As Integer) As Boolean
        Return (max >= min + ecart)
    End Function

    Private Sub TableLayoutPanel1_CellPaint(sender As Object, e As TableLayoutCellPaintEventArgs) Handles TableLayoutPanel1.CellPaint
        For Each ctrl As Control In TableLayoutPanel1.Controls

            ' Alternating row colours: controls in even rows (0, 2, …) get Thistle, odd rows
            ' Khaki.
            If (TableLayoutPanel1.GetRow(ctrl)) Mod 2 = 0 Then
                ctrl.BackColor = Color.Thistle
            Else
                ctrl.BackColor = Color.Khaki
            End If
        Next
    End Sub

    Private Sub Show_Document(ByVal FILENAME As String)
        Try
            ' A missing file does nothing; an existing one is opened with the shell's default
            ' program, and the returned Process is disposed at once since it is not used further.
            If My.Computer.FileSystem.FileExists(FILENAME) Then
                Process.Start(FILENAME).Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GrilleDesCompétencesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrilleDesCompétencesToolStripMenuItem.Click
        Show_Document("COMPETENCES_C2.pdf")
    End Sub
    Private Sub GrilleDeCompétencesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrilleDeCompétencesToolStripMenuItem.Click
        Show_Document("COMPETENCES_C3.pdf")
    End Sub
    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub ModeÉvaluationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModeÉvaluationToolStripMenuItem.Click
        ' Flips the check mark; ButtonVerifier_Click reads it to decide whether to lock the
        ' buttons.
        If Not ModeÉvaluationToolStripMenuItem.Checked Then
            ModeÉvaluationToolStripMenuItem.Checked = True
        Else
            ModeÉvaluationToolStripMenuItem.Checked = False
        End If
    End Sub
    Private Sub AProposToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AProposToolStripMenuItem.Click
        Frm_About.ShowDialog()
    End Sub
    Private Sub TablesXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TablesXToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub
    Private Sub FormaterReponse(sender As Object, e As CancelEventArgs)

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer pattern: components are released only on an explicit Dispose, and the
            ' Finally makes the base form dispose even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
