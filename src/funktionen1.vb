Module funktionen1

    ''' <summary>
    ''' Trial division by 2 up to CInt(Math.Sqrt(x)). CInt rounds to nearest, so the bound can be
    ''' one above the floor of the root, which only adds one test. Values below 2 are not prime.
    ''' </summary>
    Public Function isprime(ByVal x As Long) As Boolean
        Dim i As Long
        Dim grenze As Long
        isprime = True
        If x < 2 Then
            isprime = False
        Else
            grenze = CInt(Math.Sqrt(x))
            i = 2
            Do While i <= grenze
                If x Mod i = 0 Then
                    isprime = False
                    Exit Function
                End If
                i = i + 1
            Loop
        End If
    End Function

    ''' <summary>
    ''' Subtraction Euclid. Both arguments must be positive, since the loop ends only when they are
    ''' equal. Example: (12, 18) passes (12, 6) and returns 6.
    ''' </summary>
    Public Function ggt(ByVal a As Long, ByVal b As Long) As Long
        Do While a <> b
            If a > b Then a = a - b Else b = b - a
        Loop
        ggt = a
    End Function

    ''' <summary>
    ''' The "0" start makes input without digits yield 0. Keeping only the last 18 characters keeps
    ''' the value within Long. Example: "a1b2" gives 12.
    ''' </summary>
    Public Function numonly(ByVal s As String) As Long
        numonly = 0
        Dim i As Long
        Dim result As String
        If s.Length = 0 Then Return 0
        result = "0"
        For i = 0 To s.Length - 1
            If Char.IsDigit(s, i) Then result = result + s(i)
        Next i
        If result.Length > 18 Then result = result.Substring(result.Length - 18, 18)
        numonly = CLng(result)
    End Function

    Public Function alphonly(ByVal s As String) As String
        s = s.ToLower()
        alphonly = ""
        Dim j As Long
        For j = 0 To s.Length - 1
            If s.Substring(j, 1) >= "a" And s.Substring(j, 1) <= "z" Then alphonly = alphonly & s.Substring(j, 1)
        Next j
    End Function

    ''' <summary>
    ''' Extended Euclid on Long values, where y(k) is the coefficient of a in x(k). The loop stops
    ''' when the remainder is 0, so x(i - 1) is the gcd and y(i - 1) is its coefficient. Example:
    ''' inv(3, 7) has remainders 7, 3, 1, 0 and coefficients 0, 1, -2, so -2 + 7 = 5.
    ''' </summary>
    Public Function inv(ByVal a As Object, ByVal n As Object) As Long
        'n muß maximal halb so groß wie INTEGER.MAXvalue sein (also 9223372036854775807/2)
        Dim x(999999) As Long, i As Long
        Dim q(999999) As Long, y(999999) As Long
        x(0) = n : x(1) = a
        q(0) = 1 : y(0) = 0
        q(1) = 0 : y(1) = 1
        i = 1
        Do While x(i) <> 0
            Dim z As Long
            z = x(i - 1) \ x(i)
            x(i + 1) = x(i - 1) - z * x(i)
            y(i + 1) = y(i - 1) - z * y(i)
            i = i + 1
        Loop
        inv = y(i - 1)
        ' A coefficient below 1 is raised by one n.
        If inv < 1 Then inv += n
    End Function

    Public Sub permut(ByVal t As String)
        perm("", t)
    End Sub

    ''' <summary>
    ''' Shows every arrangement of s after prefix p in a message box by moving each character of s
    ''' in turn to p. n characters give n! boxes, repeated characters give repeated boxes, and an
    ''' empty s shows nothing.
    ''' </summary>
    Public Sub perm(ByVal p As String, ByVal s As String)
        If s.Length = 1 Then
            MsgBox(p + s)
            Exit Sub
        End If
        Dim i As Integer
        For i = 1 To s.Length
            perm(p + s.Substring(i - 1, 1), s.Substring(0, i - 1) + s.Substring(i, s.Length - i))
        Next
    End Sub

    ''' <summary>
    ''' 0 and negative values give "0". Example: 6 gives "110".
    ''' </summary>
    Public Function dual(ByVal i As Long) As String
        dual = ""
        Do While i > 0
            If i Mod 2 = 1 Then dual = "1" & dual Else dual = "0" & dual
            i \= 2
        Loop
        If dual = "" Then dual = "0"
    End Function

    ''' <summary>
    ''' Any character other than "1" counts as 0. Example: "110" gives 6.
    ''' </summary>
    Public Function dezimal(ByVal t As String) As Long
        dezimal = 0
        Dim i As Long
        For i = t.Length - 1 To 0 Step -1
            If t.Substring(i, 1) = "1" Then dezimal += 2 ^ (t.Length - 1 - i)
        Next
    End Function

    ''' <summary>
    ''' a^b mod c by square-and-multiply, reading b from its lowest (last) bit. All three are binary
    ''' strings. z, not potmod, is returned, so an empty b gives "". Example: "11", "101", "111"
    ''' (3^5 mod 7) gives "101" (5).
    ''' </summary>
    Public Function potmod(ByVal a As String, ByVal b As String, ByVal c As String) As String
        'a^b mod c
        potmod = "1"
        Dim z As String
        z = ""
        Dim i As Long
        For i = 0 To b.Length - 1
            If b.Substring(b.Length - 1 - i, 1) = "1" Then
                z = dualmod(dualmult(potmod, a), c)
                potmod = z
            Else
                z = potmod
            End If
            ' Squaring after every bit makes a equal to the original a^(2^(i+1)) mod c for the
            ' next bit.
            a = dualmod(dualmult(a, a), c)
        Next
        Return z
    End Function

    ''' <summary>
    ''' Absolute difference |u - v|. The larger value is swapped into u, so the borrow (in carry)
    ''' never runs past the top bit. The comparisons assume no leading zeros. An empty argument
    ''' gives "0". Example: "101", "1000" gives "11".
    ''' </summary>
    Public Function dualdif(ByVal u As String, ByVal v As String) As String
        Dim carry As Boolean = False
        Dim t As String = ""
        Dim difference_bit As String = ""
        Dim result As String = ""
        t = ""
        If u <> "" And v <> "" Then
            If u.Length < v.Length Or (u.Length = v.Length And u < v) Then
                t = u
                u = v
                v = t
                t = ""
            End If
            Do While u.Length > v.Length
                v = "0" & v
            Loop
            For j = u.Length - 1 To 0 Step -1
                Dim um, vm As String
                um = u.Substring(j, 1)
                vm = v.Substring(j, 1)
                If um = "1" And vm = "0" And carry = False Then
                    difference_bit = "1"
                ElseIf um = "1" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                    difference_bit = "0"
                    carry = False
                ElseIf um = "1" And vm = "1" And carry = True Then
                    difference_bit = "1"
                ElseIf um = "0" And vm = "0" And carry = False Then
                    difference_bit = "0"
                ElseIf um = "0" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                    difference_bit = "1" 'und carry bleibt = true
                    carry = True
                ElseIf um = "0" And vm = "1" And carry = True Then
                    difference_bit = "0"
                End If
                t = difference_bit & t
            Next j
            result = ""
            carry = False
            ' Strip leading zeros. An all-zero difference falls through to "0" below.
            For j = 0 To t.Length - 1
                If carry Or t.Substring(j, 1) = "1" Then
                    carry = True
                    result = result & t.Substring(j, 1)
                End If
            Next j
        End If
        If result = "" Then result = "0"
        Return result
    End Function

    ''' <summary>
    ''' Ripple-carry sum, with the shorter operand padded with zeros first. An empty operand gives
    ''' "0". Example: "11" + "1" gives "100".
    ''' </summary>
    Public Function dualadd(ByVal u As String, ByVal v As String) As String
        Dim carry As Boolean = False
        Dim t As String = ""
        Dim sum_bit As String = ""
        Dim result As String = ""
        t = ""
        If u <> "" And v <> "" Then
            Do While u.Length <> v.Length
                If u.Length > v.Length Then v = "0" & v Else u = "0" & u
            Loop
            For j = u.Length - 1 To 0 Step -1
                Dim um, vm As String
                um = u.Substring(j, 1)
                vm = v.Substring(j, 1)
                If um = "0" And vm = "0" And carry = False Then
                    sum_bit = "0"
                ElseIf ((um = "0" And vm = "0") And carry = True) Or (um = "0" And vm = "1" And carry = False) Or (um = "1" And vm = "0" And carry = False) Then
                    sum_bit = "1" 'und carry ist=false
                    carry = False
                ElseIf (um = "0" And vm = "1" And carry = True) Or (um = "1" And vm = "0" And carry = True) Or (um = "1" And vm = "1" And carry = False) Then
                    sum_bit = "0"
                    carry = True
                ElseIf um = "1" And vm = "1" And carry = True Then
                    sum_bit = "1"
                End If
                t = sum_bit & t
            Next j
            ' A carry out of the top bit becomes a new leading 1.
            If carry Then t = "1" & t
            result = ""
            carry = False
            For j = 0 To t.Length - 1
                If carry Or t.Substring(j, 1) = "1" Then
                    carry = True
                    result = result & t.Substring(j, 1)
                End If
            Next j
        End If
        If result = "" Then result = "0"
        Return result
    End Function

    ''' <summary>
    ''' Shift-and-add. For each 1 in t, s shifted left by that bit's position is added, so there is
    ''' one dualadd per 1 bit of t. Example: "101" * "11" = "101" + "1010" = "1111".
    ''' </summary>
    Public Function dualmult(ByVal s As String, ByVal t As String) As String
        'Betrachtet nur das Dualsystem mit normierten Zahlen
        'a*b, aber a >=b
        dualmult = "0"
        If s <> "" And t <> "" Then
            For i = 0 To t.Length - 1
                Dim u As String
                If t.Substring(t.Length - 1 - i, 1) = "1" Then
                    u = s
                    For j = 1 To i
                        u = u & "0"
                    Next j
                    dualmult = dualadd(dualmult, u)
                End If
            Next i
        End If
    End Function

    ''' <summary>
    ''' Remainder by binary long division. u starts with the top t.Length bits of s. At each step t
    ''' is subtracted if it fits, and the next bit of s is appended. If s &lt; t, s itself is
    ''' returned. Example: "1101" mod "11" (13 mod 3) gives "1".
    ''' </summary>
    Public Function dualmod(ByVal s As String, ByVal t As String) As String
        'Betrachet nur das Dualsystem mit normierten Zahlen
        'a mod b, wenn a >= b
        Dim b As String = "0"
        Dim i As Long
        Dim u As String = "0"
        t = dualnorm(t)
        If s <> "" And t <> "" Then
            If s.Length >= t.Length And Not (s.Length = t.Length And s < t) Then
                i = t.Length - 1
                u = s.Substring(0, t.Length)

                Do

                    u = dualnorm(u)
                    ' Length first, then string order. For equal-length binary strings without
                    ' leading zeros, character order matches numeric order, which is why u is
                    ' normalized just before.
                    If u.Length < t.Length Or (u.Length = t.Length And u < t) Then
                        i = i + 1
                        b = b + 0
                        If i < s.Length Then u = u & s.Substring(i, 1)
                    Else
                        u = dualdif(u, t)
                        b = b + 1
                        i = i + 1
                        If i < s.Length Then u = u & s.Substring(i, 1)
                    End If

                Loop Until i = s.Length
            Else
                u = s   'Sonderfall bei a < b: a mod b = a
            End If
        End If
        Return dualnorm(u)
    End Function

    ''' <summary>
    ''' Empty or all-zero input gives "0". The length-then-string comparisons elsewhere rely on this
    ''' form.
    ''' </summary>
    Public Function dualnorm(ByVal s As String) As String
        Dim one_seen As Boolean = False
        Dim t As String = ""
        For i = 0 To s.Length - 1
            If one_seen Or s.Substring(i, 1) = "1" Then
                one_seen = True
                t = t & s.Substring(i, 1)
            End If
        Next i
        If t = "" Then t = "0"
        Return t
    End Function

    ''' <summary>
    ''' Decimal string to binary. The digit at position k from the right is multiplied by ten^k
    ''' ("1010" is ten) and the products are summed. A non-digit character gives Val 0. Example:
    ''' "25" gives "101" + "10" * "1010" = "11001".
    ''' </summary>
    Function bigdual(ByVal s As String) As String
        'Es wird quasi eine Multiplikation von der Art
        '100101*0
        '     *1
        'usw durchgeführt; nur daß in jeder Zeile ein Punktrechrechnung steht
        'also z.B. 100101*1000
        Dim result(9999999) As String
        Dim i As Long
        Dim u As String = ""
        Dim ten_power As String = "1"
        For i = s.Length - 1 To 0 Step -1
            result(s.Length - 1 - i) = dual(Val(s.Substring(i, 1)))
        Next i
        u = result(0)
        For i = 1 To s.Length - 1
            ten_power = dualmult(ten_power, "1010")
            u = dualadd(u, dualmult(result(i), ten_power))
        Next i
        Return u
    End Function

    ''' <summary>
    ''' Same long division as dualmod, but each step appends one bit to quotient. Example:
    ''' "1101" / "11" gives "100" (13 \ 3 = 4). s &lt; t gives "0".
    ''' </summary>
    Public Function dualdiv(ByVal s As String, ByVal t As String) As String
        'Betrachtet nur das Dualsystem mit computer-normierten Zahlen
        'a / b, wenn a >= b
        Dim quotient As String = "0"
        Dim i As Long
        Dim x As String = "0"
        t = dualnorm(t)
        If s <> "" And t <> "" Then
            If s.Length >= t.Length And Not (s.Length = t.Length And s < t) Then
                i = t.Length - 1
                x = s.Substring(0, t.Length)

                Do
                    x = dualnorm(x)
                    If x.Length < t.Length Or (x.Length = t.Length And x < t) Then
                        i = i + 1
                        quotient = quotient & "0"
                        If i < s.Length Then x = x & s.Substring(i, 1)
                    Else
                        x = dualdif(x, t)
                        quotient = quotient & "1"
                        i = i + 1
                        If i < s.Length Then x = x & s.Substring(i, 1)
                    End If

                Loop Until i = s.Length
            Else
                quotient = "0"
            End If
        End If
        Return dualnorm(quotient)
    End Function

    ''' <summary>
    ''' Repeated mod and div by ten ("1010"). Each remainder is one decimal digit, collected from
    ''' the right. Example: "11001" yields "5" and then "2", so "25".
    ''' </summary>
    Function bigdez(ByVal s As String) As String
        'Funktion wandelt die als Dualzahl dargestellte 
        'Folge s (1 , 0, 1,...) in eine Dezimalzahl um
        'Also z.B. bigdez("001101")
        Dim result As String
        result = ""
        Do Until s = "0"
            result = dezimal(dualmod(s, "1010")) & result
            s = dualdiv(s, "1010")
        Loop
        If result = "" Then result = "0"
        Return result
    End Function

    Public Function dualonly(ByVal s As String) As String
        'Extrahiert die Dual-Zahlen (also 0 und 1)
        'aus dem String s und gibt diese als
        'String zurück. Andere Ziffern und Buchstaben
        'werden dabei ignoriert
        dualonly = ""
        Dim i As Long
        If s <> "" Then
            For i = 0 To s.Length - 1
                If s.Substring(i, 1) = "1" Or s.Substring(i, 1) = "0" Then
                    dualonly = dualonly & s.Substring(i, 1)
                End If
            Next i
        End If
        If dualonly = "" Then dualonly = "0"
    End Function

    Public Function dezimalonly(ByVal s As String) As String
        'Extrahiert die Dezimal-Zahlen 
        'aus dem String s und gibt diese als
        'String zurück. Andere Ziffern und Buchstaben
        'werden dabei ignoriert
        dezimalonly = ""
        Dim i As Long
        If s <> "" Then
            For i = 0 To s.Length - 1
                If s.Substring(i, 1) >= "0" And s.Substring(i, 1) <= "9" Then
                    dezimalonly = dezimalonly & s.Substring(i, 1)
                End If
            Next i
        End If
        If dezimalonly = "" Then dezimalonly = "0"
    End Function

    ''' <summary>
    ''' Only lowercase a-f count. Unlike dualonly, a non-empty string with no hex digit gives "",
    ''' not "0".
    ''' </summary>
    Public Function hexaonly(ByVal s As String) As String
        'Extrahiert die Hexa-Zahlen (also 0-9 und a-f)
        'aus dem String s und gibt diese als
        'String zurück. Andere Ziffern und Buchstaben
        'werden dabei ignoriert
        hexaonly = ""
        Dim i As Long
        If s <> "" Then
            For i = 0 To s.Length - 1
                If (s.Substring(i, 1) >= "0" And s.Substring(i, 1) <= "9") Or (s.Substring(i, 1) >= "a" And s.Substring(i, 1) <= "f") Then
                    hexaonly = hexaonly & s.Substring(i, 1)
                End If
            Next i
        Else
            hexaonly = "0"
        End If
    End Function

    Function oktalonly(ByVal s As String) As String
        'Extrahiert die Oktal-Zahlen (also 0-7)
        'aus dem String s und gibt diese als
        'String zurück. Andere Ziffern und Buchstaben
        'werden dabei ignoriert
        oktalonly = ""
        Dim i As Long
        If s <> "" Then
            For i = 0 To s.Length - 1
                If s.Substring(i, 1) >= "0" And s.Substring(i, 1) <= "7" Then
                    oktalonly = oktalonly & s.Substring(i, 1)
                End If
            Next i
        Else
            oktalonly = "0"
        End If
    End Function

    ''' <summary>
    ''' Each digit, read as lowercase hex, becomes four bits, so leading zeros stay. Example: "1f"
    ''' gives "00011111". Empty gives "0000".
    ''' </summary>
    Public Function bighexdual(ByVal s As String) As String
        'Wandelt eine Hexa-Zahl s in eine Dual-Zahl um
        'der Länge 4*x (d.h. die Dual-Zahl erhält 'führende' Nullen,
        'so daß ihre Länge ohne Rest durch 4 teilbar ist)
        Dim i As Long
        Dim result As String = ""
        If s > "" Then
            For i = s.Length - 1 To 0 Step -1
                Dim bits As String
                Dim digit_value As Long
                If s.Substring(i, 1) > "9" Then
                    digit_value = (Asc(s.Substring(i, 1)) - Asc("a")) + 10
                Else
                    digit_value = Val(s.Substring(i, 1))
                End If
                bits = dual(digit_value)
                Do Until bits.Length >= 4 'erzeuge führende Nullen
                    bits = "0" + bits
                Loop
                result = bits & result
            Next
        Else
            result = "0000"
        End If
        Return result
    End Function

    ''' <summary>
    ''' Example: "17" gives "001111".
    ''' </summary>
    Function bigoktdual(ByVal s As String) As String
        'wandelt eine Oktal-Zahl s in eine Dual-Zahl um
        'der Länge 3*x (d.h. die Dual-Zahl erhält 'führende' Nullen,
        'so daß ihre Länge ohne Rest durch 3 teilbar ist)
        Dim i As Long
        Dim result As String = ""
        Dim bits As String = ""
        If s > "" Then
            For i = s.Length - 1 To 0 Step -1
                bits = dual(Val(s.Substring(i, 1)))
                Do Until bits.Length >= 3 'erzeuge führende Nullen
                    bits = "0" + bits
                Loop
                result = bits & result
            Next
        Else
            result = "000"
        End If
        Return result
    End Function

    ''' <summary>
    ''' Groups are mapped from the right after padding. Example: "11111" becomes "00011111", which
    ''' is "1f". Empty gives "0".
    ''' </summary>
    Public Function bigdualhex(ByVal s As String) As String
        'Wandelt eine Dualzahl s in eine Hexa-Zahl um
        'Falls die Länge der Dualzahl keine 4*x (x ganzzahlig) ist,
        'wird die Dualzahl mit führenden Nullen 'vervollständigt'
        Dim i As Long
        Dim result As String = ""

        Do While s.Length Mod 4 > 0 'erzeuge 'führende' Nullen
            s = "0" + s
        Loop
        Dim r As String
        For i = s.Length - 1 To 0 Step -4
            r = s.Substring(i - 3, 4)
            If r = "0000" Then
                result = "0" & result
            ElseIf r = "0001" Then
                result = "1" & result
            ElseIf r = "0010" Then
                result = "2" & result
            ElseIf r = "0011" Then
                result = "3" & result
            ElseIf r = "0100" Then
                result = "4" & result
            ElseIf r = "0101" Then
                result = "5" & result
            ElseIf r = "0110" Then
                result = "6" & result
            ElseIf r = "0111" Then
                result = "7" & result
            ElseIf r = "1000" Then
                result = "8" & result
            ElseIf r = "1001" Then
                result = "9" & result
            ElseIf r = "1010" Then
                result = "a" & result
            ElseIf r = "1011" Then
                result = "b" & result
            ElseIf r = "1100" Then
                result = "c" & result
            ElseIf r = "1101" Then
                result = "d" & result
            ElseIf r = "1110" Then
                result = "e" & result
            ElseIf r = "1111" Then
                result = "f" & result
            End If
        Next
        If result = "" Then result = "0"
        Return result
    End Function

    ''' <summary>
    ''' Example: "1111" becomes "001111", which is "17".
    ''' </summary>
    Function bigdualokt(ByVal s As String) As String
        'Wandelt eine Dualzahl s in eine Oktal-Zahl um
        'Falls die Länge der Dualzahl keine 3*x (x ganzzahlig) ist,
        'wird die Dualzahl mit führenden Nullen 'vervollständigt'
        Dim i As Long
        Dim result As String = ""

        Do While s.Length Mod 3 > 0 'erzeuge 'führende' Nullen
            s = "0" + s
        Loop
        Dim r As String
        For i = s.Length - 1 To 0 Step -3
            r = s.Substring(i - 2, 3)
            If r = "000" Then
                result = "0" & result
            ElseIf r = "001" Then
                result = "1" & result
            ElseIf r = "010" Then
                result = "2" & result
            ElseIf r = "011" Then
                result = "3" & result
            ElseIf r = "100" Then
                result = "4" & result
            ElseIf r = "101" Then
                result = "5" & result
            ElseIf r = "110" Then
                result = "6" & result
            ElseIf r = "111" Then
                result = "7" & result
            End If
        Next
        If result = "" Then result = "0"
        Return result
    End Function

    ''' <summary>
    ''' Same square-and-multiply as potmod without reduction, and an empty b also returns "".
    ''' </summary>
    Function pot(ByVal a As String, ByVal b As String) As String
        'a^b
        pot = "1"
        Dim i As Long
        Dim z As String
        z = ""
        For i = 0 To b.Length - 1
            If b.Substring(b.Length - 1 - i, 1) = "1" Then
                z = dualmult(pot, a)
                pot = z
            Else : z = pot
            End If
            a = dualmult(a, a)
        Next
        Return z
    End Function

    ''' <summary>
    ''' Subtraction Euclid on binary strings. Both must be non-zero, since the loop ends only when
    ''' they are equal.
    ''' </summary>
    Function dualggt(ByVal a As String, ByVal b As String) As String
        'Subtraktion-Modul-Verfahren, für teiler die 2^n sind
        'Beispiel für ggt(2048,45) [dezimal]:
        'ggt(100000000000,101101)
        ':2
        'ggt(10000000000,10110)
        'ggt(100000000000,101101)
        'ggt(100000000000,1011)
        'ggt(1,1)  > das Ergebnis ist 1
        a = dualnorm(a)
        b = dualnorm(b)
        Do While a <> b
            If a.Length > b.Length Or (a.Length = b.Length And a > b) Then
                a = dualdif(a, b)
            Else
                b = dualdif(b, a)
            End If
        Loop
        dualggt = a
    End Function

    ''' <summary>
    ''' ctr counts the factors of two that m and n share, and they are multiplied back at the end as
    ''' 2^ctr. Example: "1100" and "10010" (12, 18) leave n = "11" with ctr = 1, giving "110" (6).
    ''' </summary>
    Function dualggt2(ByVal m As String, ByVal n As String) As String
        'hier wird das binäre Euklid-Verfahren angewendet;
        'erst wird sichergestellt, dass m größer als n ist
        'treten gemeinsame Faktoren auf, so wird n halbiert und m halbiert,
        'bis entweder ein Faktor gefunden ist, bzw. m, oder aber bis
        'mindestens ein Faktor von m davon nicht mehr in m vorkommt.
        'Falls m unpaar wird, so wird der 'Zweier' aus n auf m übertragen.
        'Beginn des Beispieles: ggt(2048,45) [dezimal]
        ':2
        'ggt(1024,22)
        ':2
        'ggt(512,11) 
        'ggt(256,11)
        'ggt(128,11)
        'ggt(64,11)
        'ggt(32,11)
        'ggt(16,11)
        'ggt(8,11)
        'ggt(4,11)
        'ggt(2,11)
        'ggt(1,11)
        'usw
        Dim ctr As Long = 0
        Dim x As String
        Do While Val(dualmod(m, "10")) = 0 And Val(dualmod(n, "10")) = 0
            ctr = ctr + 1
            m = dualdiv(m, "10")
            n = dualdiv(n, "10")
        Loop
        ' After this n is odd, so halving m below never removes a factor of the gcd.
        If Val(dualmod(n, "10")) = 0 Then
            x = n
            n = m
            m = x
        End If
        Do While m <> "0"
            Do While Val(dualmod(m, "10")) = 0
                m = dualdiv(m, "10")
            Loop
            ' Keep the smaller value in n, which is the gcd once m reaches "0".
            If m.Length < n.Length Or (m.Length = n.Length And m < n) Then
                x = n
                n = m
                m = x
            End If
            m = dualdif(m, n)
        Loop
        ' For ctr = 0, dual(0) is "0" and pot returns "1", so n comes back unchanged.
        m = dualmult(n, pot("10", dual(ctr)))
        Return m
    End Function

    ''' <summary>
    ''' Integer square root by narrowing. q is an upper bound. When x*x is too small, x jumps
    ''' halfway toward q plus one. Otherwise x becomes the new q and is halved. The final x is
    ''' lowered while x*x &gt; m. Examples: "1001" (9) gives "11", "1010" (10) gives
    ''' "11", "10000" (16) gives "100", and "0" gives "0".
    ''' </summary>
    Public Function dualsqrt(ByVal m As String) As String
        'newton-verfahren
        Dim exact As Boolean = False
        Dim t, x As String
        Dim q As String = m
        x = dualdiv(m, "10")
        Do While (q.Length > x.Length Or (q.Length = x.Length And q > x)) And exact = False
            t = dualmult(x, x)
            If t = m Then
                exact = True
            ElseIf t.Length < m.Length Or (t.Length = m.Length And t < m) Then
                x = dualadd(x, dualdiv(dualdif(q, x), "10"))
                x = dualadd(x, "1")
            Else
                q = x
                x = dualdiv(x, "10")
            End If
        Loop
        ' x can end one or two above the root (8 ends at 4), so it is lowered while x*x > m.
        Do While dualmult(x, x).Length > m.Length Or (dualmult(x, x).Length = m.Length And dualmult(x, x) > m)
            x = dualdif(x, "1")
        Loop
        Return x
    End Function

    ''' <summary>
    ''' Extended Euclid on binary strings. A leading "0" before further digits marks a negative
    ''' value, as dualdifneg produces it. The result is an inverse only when a and n are coprime.
    ''' Example: a = "11", n = "111" (3 mod 7) ends with q(0) = "010", which is -2, and this becomes
    ''' 7 - 2 = "101" (5).
    ''' </summary>
    Function dualinv(ByVal a As String, ByVal n As String) As String
        'erweiterter Euklid:
        'gibt inv a mod n zurück; d.h.,
        'es wird b gesucht mit (a*b) mod n = 1
        Dim x(0 To 2) As String
        Dim q(0 To 2) As String
        Dim x_neg, q_neg As Boolean
        x_neg = False
        q_neg = False
        x(0) = n
        x(1) = a
        q(0) = "0"
        q(1) = "1"
        Do Until x(1) = "0"
            'q sit immer kleiner als x
            Dim b As String
            b = dualdiv(x(0), x(1))
            'x
            If x_neg = False Then
                x(2) = dualdifneg(x(0), dualmult(b, x(1)))
                If x(2).Length > 1 And x(2).Substring(0, 1) = "0" Then x_neg = True
            Else
                x(2) = dualadd(x(0), dualmult(b, x(1)))
                x_neg = False
            End If
            'q
            If q_neg = False Then
                q(2) = dualdifneg(q(0), dualmult(b, q(1)))
                If q(2).Length > 1 And q(2).Substring(0, 1) = "0" Then q_neg = True
            Else
                q(2) = dualadd(q(0), dualmult(b, q(1)))
                q_neg = False
            End If

            x(0) = x(1)
            x(1) = x(2)
            q(0) = q(1)
            q(1) = q(2)
        Loop
        ' The sign zero does not change the value dualdif sees, so this gives n minus the
        ' magnitude.
        If q(0).Length > 1 And q(0).Substring(0, 1) = "0" Then q(0) = dualdif(n, q(0))
        Return q(0)
    End Function

    ''' <summary>
    ''' Signed difference u - v. A lone "0" is zero. Only a leading 0 on a longer string marks a
    ''' negative number, and the result uses the same marker. Example: dualdifneg("0", "10") gives
    ''' "010", which is -2.
    ''' </summary>
    Public Function dualdifneg(ByVal u As String, ByVal v As String) As String
        Dim carry As Boolean = False
        Dim t As String
        Dim vorzeichen As String = ""
        Dim difference_bit As String = ""
        Dim result As String
        t = ""
        vorzeichen = ""
        result = ""
        If u <> "" And v <> "" Then
            If v.Length > 1 And v.Substring(0, 1) = "0" Then
                ' A non-negative u gives u + |v|; a negative u gives |v| - |u| below.
                If u.Length = 1 Or u.Substring(0, 1) = "1" Then
                    result = dualadd(u, v)
                Else
                    t = u
                    u = v
                    v = t
                    t = ""
                    If u.Length < v.Length Or (u.Length = v.Length And u < v) Then
                        t = u
                        u = v
                        v = t
                        t = ""
                        vorzeichen = "0"
                    End If
                    Do While u.Length > v.Length
                        v = "0" & v
                    Loop
                    For j = u.Length - 1 To 0 Step -1
                        Dim um, vm As String
                        um = u.Substring(j, 1)
                        vm = v.Substring(j, 1)
                        If um = "1" And vm = "0" And carry = False Then
                            difference_bit = "1"
                        ElseIf um = "1" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                            difference_bit = "0"
                            carry = False
                        ElseIf um = "1" And vm = "1" And carry = True Then
                            difference_bit = "1"
                        ElseIf um = "0" And vm = "0" And carry = False Then
                            difference_bit = "0"
                        ElseIf um = "0" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                            difference_bit = "1" 'und carry bleibt = true
                            carry = True
                        ElseIf um = "0" And vm = "1" And carry = True Then
                            difference_bit = "0"
                        End If
                        t = difference_bit & t
                    Next j
                    result = ""
                    carry = False
                    For j = 0 To t.Length - 1
                        If carry Or t.Substring(j, 1) = "1" Then
                            carry = True
                            result = result & t.Substring(j, 1)
                        End If
                    Next j
                    If result = "" Then result = "0"
                    result = vorzeichen & result
                End If
            Else
                ' For a non-negative v, a negative u gives -(|u| + v). Otherwise the sign marker
                ' is set only when u < v.
                If u.Length > 1 And u.Substring(0, 1) = "0" Then
                    result = "0" & dualadd(u, v)
                Else
                    If u.Length < v.Length Or (u.Length = v.Length And u < v) Then
                        t = u
                        u = v
                        v = t
                        t = ""
                        vorzeichen = "0"
                    End If
                    Do While u.Length > v.Length
                        v = "0" & v
                    Loop
                    For j = u.Length - 1 To 0 Step -1
                        Dim um, vm As String
                        um = u.Substring(j, 1)
                        vm = v.Substring(j, 1)
                        If um = "1" And vm = "0" And carry = False Then
                            difference_bit = "1"
                        ElseIf um = "1" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                            difference_bit = "0"
                            carry = False
                        ElseIf um = "1" And vm = "1" And carry = True Then
                            difference_bit = "1"
                        ElseIf um = "0" And vm = "0" And carry = False Then
                            difference_bit = "0"
                        ElseIf um = "0" And (vm = "1" Or carry = True) And Not (vm = "1" And carry = True) Then
                            difference_bit = "1" 'und carry bleibt = true
                            carry = True
                        ElseIf um = "0" And vm = "1" And carry = True Then
                            difference_bit = "0"
                        End If
                        t = difference_bit & t
                    Next j
                    result = ""
                    carry = False
                    For j = 0 To t.Length - 1
                        If carry Or t.Substring(j, 1) = "1" Then
                            carry = True
                            result = result & t.Substring(j, 1)
                        End If
                    Next j
                    If result = "" Then result = "0"
                    result = vorzeichen & result
                End If
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Returns a code, not a Boolean: "00" for zero, "0" when no trial divisor divides x, and
    ''' otherwise the divisor found. Divisors from 2 up to dualsqrt(x) are tried in increasing
    ''' order, so the first hit is the smallest. Example: "1111" (15) gives "11" (3), and "111" (7)
    ''' gives "0".
    ''' </summary>
    Public Function isdualprime(ByVal x As String) As String
        Dim divisor, root As String
        Dim result As Boolean = True
        x = dualnorm(x)
        divisor = "10"
        If x = "0" Then
            result = False
        Else
            root = dualsqrt(x)
            Do While (divisor.Length < root.Length Or (divisor.Length = root.Length And divisor <= root)) And result = True
                If dualmod(x, divisor) = "0" Then
                    result = False
                End If
                divisor = dualadd(divisor, "1")
            Loop
        End If
        If x = "0" Then
            divisor = "00"
        Else
            If result = True And x <> "1" Then
                divisor = "0"
            Else
                If x = "1" Then
                    divisor = "01"
                Else
                    ' divisor was incremented once after the hit, so it steps back to the hit.
                    divisor = dualdif(divisor, "1")
                End If
            End If
        End If
        Return divisor
    End Function

End Module
