''' <summary>Form1, le banc de conversion des nombres, qu'aucun menu n'ouvre : il est créé ici comme le code le créerait.</summary>
Public Class Form1Tests

    <Fact>
    Sub Convertir_DonneLesConversionsLesPartiesLeComplementEtLeNombreDeChiffres()
        Using banc As New Form1
            ' Button.PerformClick only raises Click when the button can be selected, so the form
            ' must be shown first.
            banc.Show()
            Controle(Of TextBox)(banc, "TextBoxNumber").Text = "98,23"
            Controle(Of Button)(banc, "ButtonConvertir").PerformClick()
            Dim cases = {"TextBoxCint", "TextBoxFix", "TextBoxCdbl", "TextBoxCSng", "TextBoxPartEnt", "TextBoxPartDeci", "TextBoxSansRetenue"}
            ' With input "98,23", the integer conversions give 98, the decimal ones keep 98,23,
            ' the parts are 98 and 23, and 1,77 is 100 - 98,23; two digits precede the comma.
            Assert.Equal({"98", "98", "98,23", "98,23", "98", "23", "1,77"}, cases.Select(Function(nom) Controle(Of TextBox)(banc, nom).Text))
            Assert.Equal("Nombre de chiffres = 2", Controle(Of Label)(banc, "LabelDigits").Text)
            ' Un entier après un décimal : ses parties remplacent celles du précédent ; hors des Integer, Cint reste vide.
            For Each nombre In {"7", "3000000000"}
                Controle(Of TextBox)(banc, "TextBoxNumber").Text = nombre
                Controle(Of Button)(banc, "ButtonConvertir").PerformClick()
                Assert.Equal({nombre, ""}, {"TextBoxPartEnt", "TextBoxPartDeci"}.Select(Function(nom) Controle(Of TextBox)(banc, nom).Text))
            Next
            ' 3000000000 is above Integer.MaxValue (2147483647), so only the Double conversion
            ' shows it.
            Assert.Equal({"", "3000000000"}, {"TextBoxCint", "TextBoxCdbl"}.Select(Function(nom) Controle(Of TextBox)(banc, nom).Text))
        End Using
    End Sub

    <Fact>
    Sub Generer_EcritUnNombreEntreLesBornesEtLeConvertit()
        Using banc As New Form1
            banc.Show()
            Controle(Of TextBox)(banc, "TextBoxmin").Text = "10"
            Controle(Of TextBox)(banc, "TextBoxmax").Text = "20"
            Controle(Of Button)(banc, "ButtonGenerer").PerformClick()
            Dim nombre = CInt(Controle(Of TextBox)(banc, "TextBoxShowNbre").Text)
            ' Both bounds are allowed, so the range check is inclusive from 10 to 20.
            Assert.InRange(nombre, 10, 20)
            ' The Cint box matching the shown number proves that generation also ran the
            ' conversion.
            Assert.Equal(CStr(nombre), Controle(Of TextBox)(banc, "TextBoxCint").Text)
        End Using
    End Sub

End Class
