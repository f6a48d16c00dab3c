' A Windows form that takes a typed or randomly generated number and shows it converted several
' ways: the CInt, Fix, CDbl and CSng results, its digit count, a value from Utility.NbComplement,
' and its integer and decimal parts split on the current culture's decimal separator. The Generate
' button reads the bounds and calls Generer, which uses TypeNbre to choose integer or decimal
' generation. It then copies the result into the input box and runs the same Convertir used by the
' Convert button. The radio-button handlers keep TypeNbre in step with the selected option.
Imports CalculMental.Utility
Imports System.Math




Public Class Form1


    Dim mtDecimal As String
    Dim mtMinus As String
    Dim mtSeparator As String

    Private TypeNbre As QuelTypeDeNbre

    Private Enum QuelTypeDeNbre
        Entiers
        Decimaux
    End Enum


    Private Sub ButtonConvertir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConvertir.Click
        Convertir()

    End Sub


    Private Sub Convertir()

        Dim infosCultureInfo As System.Globalization.NumberFormatInfo
        ' The culture is read again on every call, so the separators follow whatever the thread
        ' culture is at that moment.
        infosCultureInfo = New System.Globalization.CultureInfo(System.Threading.Thread.CurrentThread.CurrentCulture.ToString()).NumberFormat

        mtDecimal = infosCultureInfo.NumberDecimalSeparator
        mtSeparator = infosCultureInfo.NumberGroupSeparator
        mtMinus = infosCultureInfo.NegativeSign
        infosCultureInfo = Nothing

        ' When the text is empty or not numeric, nothing is written and every output keeps its
        ' previous value.
        If Not String.IsNullOrEmpty(TextBoxNumber.Text) And IsNumeric(TextBoxNumber.Text) Then

            LabelDigits.Text = "Nombre de chiffres = " & Utility.NbDigits(CDbl(TextBoxNumber.Text)).ToString

            ' CInt rounds halves to the even neighbour: 2.5 gives 2 and 3.5 gives 4. Values
            ' outside the Integer range leave the box empty.
            Try
                TextBoxCint.Text = CInt(TextBoxNumber.Text)
            Catch ex As OverflowException
                TextBoxCint.Text = ""
            End Try
            ' Fix truncates toward zero, so "-2.7" gives -2, while CInt above gives -3.
            TextBoxFix.Text = Fix(TextBoxNumber.Text)
            TextBoxCdbl.Text = CDbl(TextBoxNumber.Text)
            TextBoxCSng.Text = CSng(TextBoxNumber.Text)
            TextBoxSymbDeci.Text = mtDecimal
            ' if the number has a decimal separator 

            If TextBoxNumber.Text.Contains(mtDecimal) Then
                TextBoxPartEnt.Text = Split(TextBoxNumber.Text, mtDecimal)(0)
                TextBoxPartDeci.Text = Split(TextBoxNumber.Text, mtDecimal)(1)
            Else
                TextBoxPartEnt.Text = TextBoxNumber.Text
                TextBoxPartDeci.Text = ""
            End If


            TextBoxSansRetenue.Text = Utility.NbComplement(CDbl(TextBoxNumber.Text))


        End If
    End Sub

    ''' <summary>
    ''' Only TextBoxes placed directly on the form are cleared; those inside containers keep their
    ''' text.
    ''' </summary>
    Private Sub Nettoyer()
        For Each ctl As Control In Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = ""

            End If
        Next
    End Sub


    Private Function Generer(ByVal min As Integer, ByVal max As Integer, ByVal type As QuelTypeDeNbre) As Double
        Select Case type
            Case QuelTypeDeNbre.Entiers
                Return Utility.GenNbreEntier(min, max)
                ' Case generer un decimal
            Case QuelTypeDeNbre.Decimaux
                Return Utility.GenNbreDeci(min, max)
        End Select
        ' This is reached only if type matches neither case.
        Return 0
    End Function

    Private Sub ButtonGenerer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGenerer.Click

        Dim min As Integer
        Dim max As Integer

        ' A bound whose box is empty or not numeric stays 0.
        If Not String.IsNullOrEmpty(TextBoxmax.Text) And IsNumeric(TextBoxmax.Text) Then
            max = CInt(TextBoxmax.Text)

        End If

        If Not String.IsNullOrEmpty(TextBoxmin.Text) And IsNumeric(TextBoxmin.Text) Then
            min = CInt(TextBoxmin.Text)

        End If


        ' Generation is skipped only when both bounds are 0; min 0 and max 10 still generates.
        If Not (min = 0 And max = 0) Then

            TextBoxShowNbre.Text = Generer(min, max, TypeNbre)
            TextBoxNumber.Text = TextBoxShowNbre.Text
            Convertir()

        End If
    End Sub

    ''' <summary>
    ''' If neither radio button starts checked, TypeNbre keeps its default, Entiers.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If RadioButtonNbDeci.Checked Then
            TypeNbre = QuelTypeDeNbre.Decimaux

        ElseIf RadioButtonNbEntier.Checked Then
            TypeNbre = QuelTypeDeNbre.Entiers

        End If

    End Sub


    ''' <summary>
    ''' Both handlers derive the type from both buttons, so either event leaves the same result.
    ''' </summary>
    Private Sub RadioButtonNbDeci_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNbDeci.CheckedChanged
        If RadioButtonNbDeci.Checked Then
            TypeNbre = QuelTypeDeNbre.Decimaux
        ElseIf RadioButtonNbEntier.Checked Then
            TypeNbre = QuelTypeDeNbre.Entiers

        End If
    End Sub

    Private Sub RadioButtonNbEntier_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNbEntier.CheckedChanged
        If RadioButtonNbDeci.Checked Then
            TypeNbre = QuelTypeDeNbre.Decimaux
        ElseIf RadioButtonNbEntier.Checked Then
            TypeNbre = QuelTypeDeNbre.Entiers

        End If
    End Sub
End Class
