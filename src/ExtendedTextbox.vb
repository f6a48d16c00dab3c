Option Explicit On
Imports System.ComponentModel

''' --- ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
''' --- Les points d'extension aux contrôles textbox sont les suivants :
''' ---
''' --- 1/ La prise en compte de la fonctionnalité de thousands separators.
''' --- Ainsi, quand l'option est activée, le séparateur des milliers
''' --- peut être saisi dans la zone
''' ---
''' --- 2/ L'ajout de 3 propriétés supplémentaires :
''' ---
''' --- a) HighlightText - quand fixée à True, force la mise en surbrillance
''' ---    du contenu de la textbox quand celle-ci reçoit le focus
''' --- b) TrimSpaces - quand fixée à True, forces les blancs superflus en
''' ---    début et de chaine de caractères à disparaitre.
''' ---    En d'autres terme, un TextBox.Text = "   texte  multi spacé "
''' ---   deviendra TextBox.Text = "texte  multi spacé" quand le contrôle
''' ---   perd le focus
''' --- c) KeyStrokes - qui limitent les caractères saisissables dans le contrôle
''' ---    Elle offre un choix de 5 options (plus une 6eme par défaut qui ne
''' ---    réfère à aucun contrôle en particulier) :
''' --- NOTE : cette propriété est positionnée dans le designer.
''' ---
''' --- ALL - Les frappes indiquées par la propriété KeyPress ne sont pas modifiées
''' --- LettersOnly - Seules les lettres de A à Z, de a à z et l'espace sont autorisées
''' --- NumbersOnly - Seuls les chiffres de 0 à 9, le point de séparation décimal,
''' ---               le séparateur des milliers et le signe "moins" sont autorisés.
''' ---               le signe moins est permis oui / non seulement quand il
''' ---               est en premire position dans la zone de saisie alors
''' ---               que le séparateur des milliers est permis suivant le
''' ---               positionnement de la propriété ThousandSeparator
''' --- NoSpecialChar - Seuls les lettres et chiffres de A à Z, de 0 à 9 et
''' ---               l'espace sont acceptés
''' --- PhoneChar - Seuls les chiffres de 0 à 9, ( ) et - sont  autorisés
''' --- DecompositionChar - Seuls les chiffres de 0 à 9, les signes ( ) - + x X,
''' ---           le point de séparation décimal, le séparateur des milliers
''' ---           et l'espace sont autorisés
''' ---
''' --- La prise en compte des propriétés et de la limitation des caractères
''' --- saisissables dépend de la Mise à jour des évènements OnKeyPress.
''' --- En effet, la règle de validation est la suivante : l'évènement
''' --- est intercepté et le caractère saisi est comparé avec les
''' --- caractères acceptés. S'il match, il est autorisé, sinon, la
''' --- touche est ignorée et aucun caractère n'est affiché
''' --- =================================================================
Public Class ExtendedTextbox : Inherits TextBox

    ''' <summary>
    ''' Selects which filter OnKeyPress applies. All is the first member, so a control whose
    ''' KeyStrokes is never set keeps every keystroke.
    ''' </summary>
    Enum KeystrokeOption
        All
        LettersOnly
        NumbersOnly
        NoSpecialChar
        PhoneChar
        DecompositionChar
    End Enum

    Dim _meKeystrokeOption As KeystrokeOption
    Dim _mbDecimalPoint As Boolean = True
    Dim _mbHighlightText As Boolean = True
    Dim _mbMinusSign As Boolean = True
    Dim _mbThousandsSeparator As Boolean = True
    Dim _mbTrimSpaces As Boolean = False

    ''' <summary>
    ''' Records what OnKeyDown saw, because KeyPress only carries the resulting character and cannot
    ''' tell a numeric keypad key from the main keyboard.
    ''' </summary>
    Private Enum KeyPressed
        NumberPadDecimal
        SpaceBar
        NothingSpecial
        NumberPadFois
    End Enum

    ''' <summary>
    ''' These are read once in the constructor and are read-only, so a culture change after the
    ''' control is created is not picked up.
    ''' </summary>
    Private ReadOnly mtDecimal As String
    Private ReadOnly mtMinus As String
    Private ReadOnly mtSeparator As String
    Private ReadOnly mtFois As String = "x"

    Const mtLOWER_A As String = "a"
    Const mtUPPER_A As String = "A"
    Const mtLOWER_Z As String = "z"
    Const mtUPPER_Z As String = "Z"
    Const mtZERO As String = "0"
    Const mtNINE As String = "9"
    Const mtDASH As String = "-"
    Const mtLEFT_PAREN As String = "("
    Const mtRIGHT_PAREN As String = ")"
    Const mtSPACE As String = " "
    Const mtLOWER_Fois As String = "x"
    Const mtUPPER_Fois As String = "X"
    Const mtPLUS As String = "+"

    Const miKEY_BACKSPACE As Integer = 8
    Const miKEY_ENTER As Integer = 13

    ''' <summary>
    ''' Set just before SendKeys re-sends a replacement character, so the next KeyPress, which
    ''' carries that character, passes through the filter once unchecked and clears the flag.
    ''' </summary>
    Dim mbIgnoreKeystroke As Boolean = False
    Dim meLastKeystroke As KeyPressed

    Public Sub New()
        MyBase.New()

        Dim aoNumberFormat As System.Globalization.NumberFormatInfo

        ' Takes the separators and negative sign of the current thread's culture. For example, a
        ' culture with a comma decimal separator makes the keypad point type a comma.
        aoNumberFormat = New System.Globalization.CultureInfo(System.Threading.Thread.CurrentThread.CurrentCulture.ToString()).NumberFormat
        mtDecimal = aoNumberFormat.NumberDecimalSeparator
        mtSeparator = aoNumberFormat.NumberGroupSeparator
        mtMinus = aoNumberFormat.NegativeSign
        aoNumberFormat = Nothing
    End Sub

    <Description("Extension Property: Sets whether or not one decimal point is accepted when the _Keystrokes property is set to NumbersOnly")>
    Public Property DecimalPoint As Boolean
        Get
            Return _mbDecimalPoint
        End Get
        Set(ByVal Value As Boolean)
            _mbDecimalPoint = Value
        End Set
    End Property

    <Description("Extension Property: Sets whether or not text in the textbox is highlighted when the textbox receives the focus")>
    Public Property HighlightText As Boolean
        Get
            Return _mbHighlightText
        End Get
        Set(ByVal Value As Boolean)
            _mbHighlightText = Value
        End Set
    End Property

    <Description("Extension Property: Sets which subset of keystrokes is accepted by the textbox" & vbCrLf & vbCrLf &
                 "All - all keystrokes like standard textbox" & vbCrLf &
                 "LettersOnly - a-z, A-Z, space" & vbCrLf &
                 "NumbersOnly - 0-9 plus minus sign, decimal point, thousands separator when allowed" & vbCrLf &
                 "NoSpecialChar - a-z, A-Z, 0-9, space" & vbCrLf &
                 "NumbersParenthesisAndX - 0-9,  signs :( ) * x +, decimal point, thousands separator when allowed" & vbCrLf &
                 "PhoneChar - 0-9, (), -, space")>
    Public Property KeyStrokes As KeystrokeOption
        Get
            Return _meKeystrokeOption
        End Get
        Set(ByVal Value As KeystrokeOption)
            _meKeystrokeOption = Value
        End Set
    End Property

    <Description("Extension Property: Sets whether or not one minus sign is accepted in the first character position when the _Keystrokes property is set to NumbersOnly")>
    Public Property MinusSign As Boolean
        Get
            Return _mbMinusSign
        End Get
        Set(ByVal Value As Boolean)
            _mbMinusSign = Value
        End Set
    End Property

    <Description("Extension Property: Sets whether or not thousands separators are accepted when the _Keystrokes property is set to NumbersOnly")>
    Public Property ThousandsSeparator As Boolean
        Get
            Return _mbThousandsSeparator
        End Get
        Set(ByVal Value As Boolean)
            _mbThousandsSeparator = Value
        End Set
    End Property

    <Description("Extension Property: Sets whether or not leading and trailing spaces are removed from the text when the textbox loses the focus")>
    Public Property TrimSpaces As Boolean
        Get
            Return _mbTrimSpaces
        End Get
        Set(ByVal Value As Boolean)
            _mbTrimSpaces = Value
        End Set
    End Property

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        ' With HighlightText the whole text is selected. Otherwise the selection is cleared first
        ' and the caret is moved to the end.
        If _mbHighlightText Then
            Me.SelectionStart = 0
            Me.SelectionLength = Me.Text.Length
        Else
            Me.SelectionLength = 0
            Me.SelectionStart = Me.Text.Length
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' The key name is compared in lower case. "decimal" is the keypad point and "multiply" is
        ' the keypad star. The KeyPress that follows reads the recorded value.
        Select Case e.KeyCode.ToString().ToLower()
            Case "decimal"
                meLastKeystroke = KeyPressed.NumberPadDecimal
            Case "space"
                meLastKeystroke = KeyPressed.SpaceBar
            Case "multiply"
                meLastKeystroke = KeyPressed.NumberPadFois
            Case Else
                meLastKeystroke = KeyPressed.NothingSpecial
        End Select
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim liKeyAscii As Int32

        MyBase.OnKeyPress(e)
        ' --- On applique un filtre uniquement sur les frappes qui ne sont pas remplacées
        liKeyAscii = Asc(e.KeyChar)
        ' Backspace and Enter pass every filter, so the text can still be edited and Enter still
        ' reaches the form.
        If (liKeyAscii = miKEY_BACKSPACE) OrElse (liKeyAscii = miKEY_ENTER) Then Return
        Select Case _meKeystrokeOption
            Case KeystrokeOption.LettersOnly
                AllowLettersOnly(e)
            Case KeystrokeOption.NumbersOnly
                AllowNumbersOnly(e)
            Case KeystrokeOption.NoSpecialChar
                AllowNoSpecialChar(e)
            Case KeystrokeOption.PhoneChar
                AllowPhoneChar(e)
            Case KeystrokeOption.DecompositionChar
                AllowDecompositionChar(e)
            ' No filter: the keystroke is left unchanged.
            Case KeystrokeOption.All
        End Select
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        ' Runs on leaving the control and only when TrimSpaces is set. Inner spaces stay, so "  a
        ' b " becomes "a  b".
        If _mbTrimSpaces Then Text = Text.Trim()
        MyBase.OnLeave(e)
    End Sub

    Private Sub AllowLettersOnly(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        With e
            Select Case True
                ' An empty branch accepts the key. Any other character is swallowed with a beep.
                Case (.KeyChar >= mtLOWER_A And .KeyChar <= mtLOWER_Z),
                        (.KeyChar >= mtUPPER_A And .KeyChar <= mtUPPER_Z),
                        (.KeyChar = mtSPACE)
                Case Else
                    DumpKeystroke(e, True)
            End Select
        End With
    End Sub

    Private Sub AllowNumbersOnly(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim ltChar As String
        Dim lbUseDot As Boolean
        Dim lbSkipKey As Boolean

        ' This is the character re-sent by SendKeys, so it is accepted as typed.
        If (mbIgnoreKeystroke) Then
            mbIgnoreKeystroke = False
            Return
        End If
        ltChar = e.KeyChar
        lbUseDot = False
        ' The keypad point always counts as the culture's decimal separator, whatever character it
        ' produced. Space counts as the group separator only when that separator is character 160,
        ' the no-break space that some cultures use for grouping.
        Select Case meLastKeystroke
            Case KeyPressed.NumberPadDecimal
                ltChar = mtDecimal
                lbUseDot = True
            Case KeyPressed.SpaceBar
                If Asc(mtSeparator) = 160 Then
                    ltChar = mtSeparator
                    lbUseDot = True
                End If
        End Select

        lbSkipKey = False
        Select Case ltChar
            ' The minus sign is accepted only when MinusSign is set, the caret is at position 0
            ' and the text holds no minus sign yet.
            Case mtMinus
                If _mbMinusSign Then
                    If Me.SelectionStart > 0 OrElse Text.IndexOf(mtMinus) > -1 Then lbSkipKey = True
                Else
                    lbSkipKey = True
                End If
            Case mtDecimal
                If _mbDecimalPoint Then
                    ' Only one decimal separator is allowed in the whole text.
                    If (Text.IndexOf(CChar(mtDecimal)) > -1) Then
                        lbSkipKey = True
                    Else
                        ' The key came from the keypad or the space bar. The raw character is
                        ' dropped without a beep, and the culture's own separator is typed in its
                        ' place through SendKeys.
                        If lbUseDot Then
                            DumpKeystroke(e, False)
                            mbIgnoreKeystroke = True
                            System.Windows.Forms.SendKeys.Send(mtDecimal)
                        End If
                    End If
                Else
                    lbSkipKey = True
                End If
            Case mtSeparator
                If _mbThousandsSeparator Then
                    If lbUseDot Then
                        DumpKeystroke(e, False)
                        mbIgnoreKeystroke = True
                        System.Windows.Forms.SendKeys.Send(mtSeparator)
                    End If
                Else
                    lbSkipKey = True
                End If
            Case Else
                ' Anything that is not a sign handled above must be a digit from 0 to 9.
                If (e.KeyChar < mtZERO) OrElse (e.KeyChar > mtNINE) Then
                    lbSkipKey = True
                End If
        End Select

        If lbSkipKey Then DumpKeystroke(e)
    End Sub

    Private Sub AllowNoSpecialChar(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        With e
            Select Case True
                Case (.KeyChar >= mtLOWER_A And .KeyChar <= mtLOWER_Z),
                        (.KeyChar >= mtUPPER_A And .KeyChar <= mtUPPER_Z),
                        (.KeyChar >= mtZERO And .KeyChar <= mtNINE),
                        (.KeyChar = mtSPACE)
                Case Else
                    DumpKeystroke(e, True)
            End Select
        End With
    End Sub

    Private Sub AllowPhoneChar(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        With e
            Select Case True
                Case (.KeyChar >= mtZERO And .KeyChar <= mtNINE),
                        (.KeyChar = mtDASH),
                        (.KeyChar = mtLEFT_PAREN),
                        (.KeyChar = mtRIGHT_PAREN),
                        (.KeyChar = mtSPACE)
                Case Else
                    DumpKeystroke(e, True)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Works like AllowNumbersOnly, but it has no minus-sign rule and no limit on the number of
    ''' decimal separators. The keypad star is also turned into a lowercase x.
    ''' </summary>
    Private Sub AllowDecompositionChar(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim ltChar As String
        Dim lbUseDot As Boolean
        Dim lbSkipKey As Boolean

        If (mbIgnoreKeystroke) Then
            mbIgnoreKeystroke = False
            Return
        End If
        ltChar = e.KeyChar
        lbUseDot = False
        Select Case meLastKeystroke
            Case KeyPressed.NumberPadDecimal
                ltChar = mtDecimal
                lbUseDot = True
            Case KeyPressed.SpaceBar
                If Asc(mtSeparator) = 160 Then
                    ltChar = mtSeparator
                    lbUseDot = True
                End If
            Case KeyPressed.NumberPadFois
                ltChar = mtFois
                lbUseDot = True
        End Select

        lbSkipKey = False
        Select Case ltChar
            Case mtDecimal
                If _mbDecimalPoint Then
                    If lbUseDot Then
                        DumpKeystroke(e, False)
                        mbIgnoreKeystroke = True
                        System.Windows.Forms.SendKeys.Send(mtDecimal)
                    End If
                Else
                    lbSkipKey = True
                End If
            Case mtSeparator
                If _mbThousandsSeparator Then
                    If lbUseDot Then
                        DumpKeystroke(e, False)
                        mbIgnoreKeystroke = True
                        System.Windows.Forms.SendKeys.Send(mtSeparator)
                    End If
                Else
                    lbSkipKey = True
                End If

            Case mtFois
                If lbUseDot Then
                    DumpKeystroke(e, False)
                    mbIgnoreKeystroke = True
                    System.Windows.Forms.SendKeys.Send(mtLOWER_Fois)
                End If

            ' Order matters here. The digit test first marks every non-digit as refused, and the
            ' list below then re-accepts the allowed signs. Swapping the two tests would refuse
            ' those signs.
            Case Else
                If (e.KeyChar < mtZERO) OrElse (e.KeyChar > mtNINE) Then
                    lbSkipKey = True
                End If

                If (e.KeyChar = mtDASH) OrElse
                    (e.KeyChar = mtLEFT_PAREN) OrElse
                    (e.KeyChar = mtRIGHT_PAREN) OrElse
                    (e.KeyChar = mtLOWER_Fois) OrElse
                    (e.KeyChar = mtUPPER_Fois) OrElse
                    (e.KeyChar = mtPLUS) OrElse
                    (e.KeyChar = mtDecimal) OrElse
                    (e.KeyChar = mtSeparator) OrElse
                    (e.KeyChar = mtFois) OrElse
                    (e.KeyChar = mtSPACE) Then
                    lbSkipKey = False
                End If
        End Select

        If lbSkipKey Then DumpKeystroke(e)
    End Sub

    ''' <summary>
    ''' Handled = True keeps the character out of the text. The beep is turned off when a key is
    ''' being replaced rather than refused.
    ''' </summary>
    Private Sub DumpKeystroke(ByVal e As System.Windows.Forms.KeyPressEventArgs, Optional soundBeep As Boolean = True)
        e.Handled = True
        If soundBeep Then Beep()
    End Sub
End Class
