' Produces random numbers, lists of numbers under constraints (even, odd, multiples, no zero at a
' given digit), shuffled arrays, and operands built digit by digit so that adding or subtracting
' them from a given number needs no carry or borrow. Almost every generator draws through
' GenNbreEntier, which reads the shared RndGen. They then filter or round the draw and loop until
' the list holds exactly HowMany values. ShuffleArray and Melangeur each keep their own Random
' instead of RndGen. NbComplement relies on NbDigits, and GenArrayNbresEntiersSansZero relies on
' PasDeZeroIci and RemoveWhiteSpace.
Option Explicit On

Public Class Utility

    ''' <summary>
    ''' IComparer that returns a random order for unequal items, for use with a sort. Next(-1, 2)
    ''' yields -1, 0 or 1, because its upper bound is exclusive.
    ''' </summary>
    Public Class Melangeur
        Implements IComparer

        ''' <summary>
        ''' Created once in the shared constructor, so all Melangeur instances draw from one
        ''' sequence.
        ''' </summary>
        Private Shared ReadOnly rnd As Random

        Shared Sub New()
            rnd = New Random()
        End Sub

        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            Return If(Equals(x, y), 0, rnd.Next(-1, 2))
        End Function
    End Class
    
    ''' <summary>
    ''' Public and shared, so any caller reseeding or replacing it changes every generator that goes
    ''' through GenNbreEntier, GenNbreDeci, Shuffle, Shuffle2 or the digit helpers.
    ''' </summary>
    Public Shared RndGen As New Random
    Private Shared ReadOnly _shuffleRnd As New Random

    Public Shared Function GenNbreEntier(ByVal low As Integer, ByVal high As Integer) As Integer
        ' The +1 makes high inclusive, for example (1, 6) gives 1 to 6. Because of the +1, high
        ' must stay below Integer.MaxValue.
        Return RndGen.Next(low, high + 1)
    End Function

    Public Shared Function GenNbreDeci(ByVal low As Integer, ByVal high As Integer) As Double

        ' An integer in low..high plus a fraction in [0, 1), so (2, 5) yields values from 2.0 up
        ' to but not including 6.0.
        Return (RndGen.Next(low, high + 1) + RndGen.NextDouble())
    End Function

    Public Shared Function GenArrayNbresEntiers(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            LeNbre = GenNbreEntier(Lower, Upper)
            ' With Unique set, a repeated draw is dropped and the loop draws again. The loop only
            ' stops when the count equals HowMany exactly.
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresDeci(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Double)

        Dim LeNbre As Double
        Dim LeTab As New List(Of Double)

        Do

            LeNbre = GenNbreDeci(Lower, Upper)
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersPairs(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            ' Integer division rounds the draw down to an even number, so 7 becomes 6. With an odd
            ' Lower the result can fall below it, for example 3 becomes 2.
            LeNbre = (GenNbreEntier(Lower, Upper) \ 2) * 2
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre) And EstPair(LeNbre))) Then LeTab.Add(LeNbre)
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersImpairs(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            LeNbre = GenNbreEntier(Lower, Upper)
            ' And does not short-circuit, so the odd check applies whether or not Unique is set.
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) And Not EstPair(LeNbre) Then LeTab.Add(LeNbre)
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersSansZero(ByVal Lower As Integer, ByVal Upper As Integer, ByVal PlaceDuZero As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            LeNbre = GenNbreEntier(Lower, Upper)
            ' Keeps a draw only if its digit at position PlaceDuZero, counted from the right with
            ' 1 for units, is not zero.
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) And PasDeZeroIci(LeNbre, PlaceDuZero) Then LeTab.Add(LeNbre)
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersMultipleDeCinq(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            ' Rounds the draw down to a multiple of 5, so 23 becomes 20. The multiple-of-4 variant
            ' below works the same way with 4.
            LeNbre = ((GenNbreEntier(Lower, Upper) \ 5) * 5)
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then
                If (EstMultipleDeCinq(LeNbre)) Then LeTab.Add(LeNbre)
            End If
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersMultipleDeQuatre(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        Do

            LeNbre = ((GenNbreEntier(Lower, Upper) \ 4) * 4)
            If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then
                If (EstMultipleDeQuatre(LeNbre)) Then LeTab.Add(LeNbre)
            End If
        Loop While (LeTab.Count <> HowMany)

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersMultipleDeVingt(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        ' Below 20 the draw starts at 20, so 0 is never produced. For example, Upper 75 gives 20,
        ' 40 or 60.
        If (Lower >= 20) Then

            Do

                LeNbre = ((GenNbreEntier(Lower, Upper) \ 20) * 20)
                If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
            Loop While (LeTab.Count <> HowMany)
        Else

            Do

                ' Needs Upper of at least 20, otherwise GenNbreEntier gets a lower bound above its
                ' upper bound.
                LeNbre = ((GenNbreEntier(20, Upper) \ 20) * 20)
                If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
            Loop While (LeTab.Count <> HowMany)
        End If

        Return LeTab
    End Function

    Public Shared Function GenArrayNbresEntiersMultipleDeCinquante(ByVal Lower As Integer, ByVal Upper As Integer, Optional ByVal HowMany As Integer = 1, Optional Unique As Boolean = True) As List(Of Integer)

        Dim LeNbre As Integer
        Dim LeTab As New List(Of Integer)

        ' Same scheme as the multiple-of-20 generator: draws start at 50 when Lower is smaller, so
        ' 0 is never returned.
        If (Lower >= 50) Then

            Do

                LeNbre = ((GenNbreEntier(Lower, Upper) \ 50) * 50)
                If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
            Loop While (LeTab.Count <> HowMany)
        Else

            Do

                LeNbre = ((GenNbreEntier(50, Upper) \ 50) * 50)
                If (Unique = False OrElse (Not LeTab.Contains(LeNbre))) Then LeTab.Add(LeNbre)
            Loop While (LeTab.Count <> HowMany)
        End If

        Return LeTab
    End Function

    Private Function IsDifferent(ByVal Element As Object, ByVal Elements As Object()) As Boolean

        Dim Diff As Boolean = False

        For i As Integer = 0 To Elements.Count - 1
            ' Is compares references, so Diff becomes True when Element is the very same object as
            ' some entry.
            If (Element Is Elements(i)) Then Diff = True
        Next

        Return Diff
    End Function

    Public Shared Function DeleteDuplicates(Of T)(array As T()) As T()
        ' The dictionary serves only as a seen-set. Elements come out in the order of their first
        ' appearance.
        Dim dictionary = New Dictionary(Of T, Object)(array.Length * 2)
        Dim list = New List(Of T)()

        For Each element As T In array

            If Not dictionary.ContainsKey(element) Then
                list.Add(element)
                dictionary.Add(element, Nothing)
            End If
        Next

        Return list.ToArray()
    End Function

    Public Shared Function Shuffle(ByVal order() As Integer) As Integer()
        Dim temp As Integer, ndx As Integer
        Dim last As Integer = order.Length - 1
        ' Forward swap, where each position i takes a random element from i..last. The array
        ' passed in is rearranged in place, and that same array is returned.
        For i As Integer = 0 To last
            temp = order(i)
            ndx = RndGen.Next(i, last + 1)
            order(i) = order(ndx)
            order(ndx) = temp
        Next

        Return order
    End Function

    ''' <summary>
    ''' Next(i + 1) returns 0..i, so each visited position is swapped with itself or a lower index.
    ''' </summary>
    Public Shared Sub ShuffleArray(ByVal array() As Integer)
        ' The loop stops at index 1 because position 0 has only itself left to swap with.
        For i As Integer = array.Length - 1 To 1 Step -1
            Dim ndx = _shuffleRnd.Next(i + 1)
            Dim temp = array(i)
            array(i) = array(ndx)
            array(ndx) = temp
        Next
    End Sub

    Public Shared Sub Shuffle2(ByVal array() As Integer)

        Dim n As Integer = array.Length

        While (n > 1)

            ' k falls in 0..n-1 before n is decremented, so with n = 5 the element at index 4 is
            ' swapped with any index 0..4.
            Dim k As Integer = RndGen.Next(n)
            n = n - 1
            Dim temp As Integer = array(n)
            array(n) = array(k)
            array(k) = temp
        End While
    End Sub

    Public Shared Function EstPair(n As Integer) As Boolean
        Return (n Mod 2 = 0)
    End Function

    Public Shared Function EstMultipleDeCinq(n As Integer) As Boolean
        Return (n Mod 5 = 0)
    End Function

    Public Shared Function EstMultipleDeQuatre(n As Integer) As Boolean
        Return (n Mod 4 = 0)
    End Function

    Public Shared Function PasDeZeroIci(nbre As Integer, pos As Integer) As Boolean
        Dim nbreSansEspace As String = RemoveWhiteSpace(CStr(nbre))
        ' Substring needs pos between 1 and the string length. Otherwise it throws
        ' ArgumentOutOfRangeException. For example, 305 with pos 2 reads "0" and returns False.
        Return (nbreSansEspace.Substring(Len(nbreSansEspace) - pos, 1) <> "0")
    End Function

    Public Shared Function FindDizaineSup(ByVal LeNbre As Integer) As Integer
        ' Always strictly above: 43 gives 50 and 40 also gives 50.
        Return ((LeNbre \ 10) + 1) * 10
    End Function

    Public Shared Function FindCentaineSup(ByVal LeNbre As Integer) As Integer
        Return ((LeNbre \ 100) + 1) * 100
    End Function

    ''' <summary>
    ''' Works from the highest digit down. b is 10^(remaining digits - 1) and PlaceValue is the
    ''' current digit. Next(0, 9 - digit) picks 0..8-digit, so each digit sum stays at 8 or below.
    ''' For 47: the tens pick is 0..4 and the units pick is 0..1, so 31 is possible and 47 + 31 =
    ''' 78. A digit of 9 gives Next(0, 0), which returns 0.
    ''' </summary>
    Public Shared Function FindASuitableNumberWithoutRetenue(ByVal LeNbre As Integer) As Integer
        Dim NbDigits As Integer = Len(LeNbre.ToString())
        Dim Rep, Firstdigit As Integer
        Dim PlaceValue As Integer

        Rep = 0
        Firstdigit = 0
        For j As Integer = 0 To NbDigits - 1
            Dim n As Integer
            Dim a As Integer = LeNbre
            Dim b As Integer = CInt(10 ^ (NbDigits - 1))

            PlaceValue = a \ b
            n = 9 - PlaceValue
            Rep = Rep + (RndGen.Next(Firstdigit, n) * b)
            a = a - (a Mod b)
            ' a now holds the current digit times b, so this subtraction leaves only the lower
            ' digits for the next pass.
            LeNbre = LeNbre - a
            NbDigits = NbDigits - 1
        Next
        Return Rep
    End Function

    Public Shared Function FindSansRetenueAdd(ByVal LeNbre As Integer) As Integer
        Dim NbDigits As Integer = Len(LeNbre.ToString())
        Dim Rep, Firstdigit As Integer
        Dim PlaceValue As Integer

        Rep = 0
        Firstdigit = 0
        For j As Integer = 0 To NbDigits - 1
            Dim lenbreini As Integer = LeNbre
            Dim n As Integer
            Dim b As Integer = CInt(10 ^ (NbDigits - 1))

            PlaceValue = lenbreini \ b
            n = 10 - PlaceValue
            ' For digits below 9 the pick is 1..9-digit, so the result digit is never zero and the
            ' sum is at most 9. For 36 the picks are 1..6 and then 1..3. A digit of 9 gives
            ' Next(0, 1), which is 0.
            If PlaceValue < 9 Then
                Rep = Rep + (RndGen.Next(Firstdigit + 1, n) * b)
            Else
                Rep = Rep + (RndGen.Next(Firstdigit, n) * b)
            End If
            LeNbre = lenbreini - (PlaceValue * b)
            NbDigits = NbDigits - 1
        Next
        Return Rep
    End Function

    Public Shared Function TrouverLeChiffreDes(chiffre As Integer, duNombre As Integer) As Integer
        ' Only the places 1, 10, 100 and 1000 are recognised, and any other value returns 0. For
        ' example, 4728 with 100 gives 728 \ 100 = 7.
        Select Case chiffre
            Case 1
                Return (duNombre Mod 10)
            Case 10
                Return ((duNombre Mod 100) \ 10)
            Case 100
                Return ((duNombre Mod 1000) \ 100)
            Case 1000
                Return ((duNombre Mod 10000) \ 1000)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' NbDigits is expected to equal the digit count of LeNbre. Otherwise the first PlaceValue is
    ''' not a single digit.
    ''' </summary>
    Public Shared Function FindNbreSansRetenuePourSoustraction(ByVal LeNbre As Integer, ByVal NbDigits As Integer) As Integer
        Dim Rep, Firstdigit As Integer
        Dim PlaceValue As Integer

        Rep = 0
        Firstdigit = 0
        For j As Integer = 0 To NbDigits - 1
            Dim n As Integer
            Dim a As Integer = LeNbre
            Dim c As Integer = CInt(10 ^ (NbDigits - 1))

            PlaceValue = a \ c
            ' For a digit d above 1, Next(0, d - 1) gives 0..d-2. For 0 or 1 it gives 0. For 53
            ' the result is at most 31, and 53 - 31 = 22 needs no borrow.
            If PlaceValue > 0 Then
                n = PlaceValue - 1
            Else
                n = 0
            End If
            Rep = Rep + (RndGen.Next(Firstdigit, n) * c)
            LeNbre = a - (PlaceValue * c)
            NbDigits = NbDigits - 1
        Next
        Return Rep
    End Function

    Public Shared Function RemoveWhiteSpace(ByVal InputString As String) As String
        Dim sb As New System.Text.StringBuilder(InputString.Length)

        For I As Integer = 0 To InputString.Length - 1
            ' Char.IsWhiteSpace covers tabs, line breaks and the non-breaking space as well as the
            ' ordinary space.
            If Not Char.IsWhiteSpace(InputString, I) Then
                sb.Append(InputString.Substring(I, 1))
            End If
        Next

        Return sb.ToString()
    End Function

    Public Shared Function SplitDeciNumber(ByVal LeNbre As String) As String()
        Dim LeTab() As String = {"", ""}
        Dim SepDec As String = New System.Globalization.CultureInfo(
                                System.Threading.Thread.CurrentThread.CurrentCulture.ToString()).NumberFormat.NumberDecimalSeparator

        ' Uses the current culture's decimal separator. Anything that is not numeric or has no
        ' separator returns {"", ""}. In a comma culture, "12,5" gives {"12", "5"}.
        If (IsNumeric(LeNbre) AndAlso LeNbre.Contains(SepDec)) Then
            LeTab.SetValue(Split(LeNbre, SepDec)(0), 0)
            LeTab.SetValue(Split(LeNbre, SepDec)(1), 1)
        End If

        Return LeTab
    End Function

    Public Shared Function NbComplement(nbre As Double) As Double
        Dim nbChiffres As Integer
        Dim rep As Double

        nbChiffres = NbDigits(nbre)
        ' ^ binds tighter than Mod. The number keeps its last k digits, with k random in 1..digit
        ' count. The complement is then taken to the next power of ten. For 347 with k = 2: 47,
        ' then 100 - 47 = 53. For 340 with k = 1: 0, then 10.
        rep = nbre Mod 10 ^ GenNbreEntier(1, nbChiffres)
        rep = 10 ^ NbDigits(rep) - rep
        Return rep
    End Function

    Public Shared Function NbDigits(nbre As Double) As Integer
        Dim compteur As Integer

        compteur = 0
        ' Divides by 10 until the value drops below 1, so the count is at least 1. Both 0 and 0.5
        ' give 1, 999 gives 3 and 1000 gives 4.
        Do
            compteur = compteur + 1
            nbre = nbre / 10
        Loop While (nbre >= 1)
        Return compteur
    End Function

    ''' <summary>
    ''' These three overrides forward to Object, so equality and hashing stay reference-based.
    ''' </summary>
    Overrides Function ToString() As String
        Return MyBase.ToString()
    End Function

    Overrides Function Equals(obj As Object) As Boolean
        Return MyBase.Equals(obj)
    End Function

    Overrides Function GetHashCode() As Integer
        Return MyBase.GetHashCode()
    End Function
End Class
