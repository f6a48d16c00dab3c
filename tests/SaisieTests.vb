''' <summary>
''' Drives the ExtendedTextbox fields of the main window by raising their protected On... methods
''' through Lever, because no real keyboard or focus change happens in a test. The bounds test
''' writes both fields, validates the field being left and reads the pair back; the answer-box test
''' types characters one by one, then validates and leaves.
''' </summary>
Public Class SaisieTests

    <Fact>
    Sub ReglageDesBornes_GardeMinEtMaxADixDEcartDansLesLimitesEtLesRegroupe()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim mini = Controle(Of ExtendedTextbox)(fenetre, "ExtendedTextboxMin")
            Dim maxi = Controle(Of ExtendedTextbox)(fenetre, "ExtendedTextboxMax")
            Dim regler = Function(min As String, max As String, quittee As ExtendedTextbox)
                             mini.Text = min
                             maxi.Text = max
                             Lever(quittee, "OnValidating", New CancelEventArgs)
                             Return mini.Text & " / " & maxi.Text
                         End Function
            ' Worked cases: 0/5 left from max pushes max up to 10; 50/45 left from max keeps 45
            ' and pulls min down to 35; the same pair left from min keeps 50 and pushes max to 60;
            ' 12345678 is capped at 9 999 999, grouped with no-break spaces.
            Assert.Equal("0 / 10", regler("0", "5", maxi))
            Assert.Equal("35 / 45", regler("50", "45", maxi))
            Assert.Equal("50 / 60", regler("50", "45", mini))
            Assert.Equal("0 / 9" & ChrW(160) & "999" & ChrW(160) & "999", regler("0", "12345678", maxi))
        End Using
    End Sub

    <Fact>
    Sub CaseReponse_GardeChiffresEtUneVirguleRefuseLettresEtMoinsPuisRegroupeEnSortant()
        Using fenetre = OuvrirFenetrePrincipale()
            Dim boite = Controle(Of ExtendedTextbox)(fenetre, "ExtendedTextbox1")
            Dim evenements As New List(Of String)
            AddHandler boite.GotFocus, Sub() evenements.Add("GotFocus")
            AddHandler boite.KeyDown, Sub() evenements.Add("KeyDown")
            AddHandler boite.KeyPress, Sub() evenements.Add("KeyPress")
            AddHandler boite.Leave, Sub() evenements.Add("Leave")
            Lever(boite, "OnGotFocus", EventArgs.Empty)
            Dim taper = Function(touche As Keys, caractere As Char)
                            Lever(boite, "OnKeyDown", New KeyEventArgs(touche))
                            Dim frappe As New KeyPressEventArgs(caractere)
                            Lever(boite, "OnKeyPress", frappe)
                            ' A TextBox only inserts a typed character when KeyPress leaves
                            ' Handled false, so the lambda copies that rule by hand.
                            If Not frappe.Handled Then boite.AppendText(caractere)
                            Return Not frappe.Handled
                        End Function
            Assert.Equal({True, True, True, True, True, True}, {taper(Keys.D1, "1"c), taper(Keys.D2, "2"c), taper(Keys.D3, "3"c), taper(Keys.D4, "4"c), taper(Keys.Oemcomma, ","c), taper(Keys.D5, "5"c)})
            ' The second comma is refused because one is already there, along with the letter and
            ' the minus sign.
            Assert.Equal({False, False, False}, {taper(Keys.Oemcomma, ","c), taper(Keys.A, "a"c), taper(Keys.OemMinus, "-"c)})
            Assert.Equal("1234,5", boite.Text)
            Lever(boite, "OnValidating", New CancelEventArgs)
            Assert.Equal("1" & ChrW(160) & "234,5", boite.Text)
            Lever(boite, "OnLeave", EventArgs.Empty)
            ' Distinct followed by an alphabetical sort means only that each of the four events
            ' fired counts, not how often or in what order.
            Assert.Equal({"GotFocus", "KeyDown", "KeyPress", "Leave"}, evenements.Distinct().OrderBy(Function(nom) nom))
        End Using
    End Sub

End Class
