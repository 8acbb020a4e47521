Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button60.Click
        i = numonly(TextBox37.Text)
        ' Encryption needs e of at least 9, and PHI(N) = 9 has no such e coprime to it.
        If i < 10 Then MsgBox("kein sinnvoller wert in PHI(N)") : Exit Sub
        Randomize()
        Do
            ' Rnd returns values in [0,1), so the candidate lies between 0 and phi(N); a draw below
            ' 9 (which encryption rejects) or one that isn't coprime to phi(N) is retried.
            j = i * Rnd()
        Loop Until j >= 9 AndAlso ggt(i, j) = 1
        TextBox38.Text = j
        ' Private exponent is the inverse of e modulo phi(N); e.g. phi=20, e=3 gives d=7, since
        ' 3*7=21 leaves 1.
        a = inv(j, i)
        TextBox39.Text = a
    End Sub

    Private Sub Button61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button61.Click
        s = winout.tb1.Text  'klartext einlesen
        a = numonly(TextBox38.Text)
        b = numonly(TextBox36.Text)
        y0 = bigdual(a) 'in duales Format
        y1 = bigdual(b)
        ' N must exceed 65535, the largest two-character block, or blocks are reduced modulo N.
        If a < 9 Or b < 65536 Then MsgBox("Bitte gib vernünftige Werte für e und N ein.") : Exit Sub
        If s = "" Then MsgBox("Einen leeren Text mag ich net verschlüsseln.") : Exit Sub
        ' An odd-length text gets a trailing space so that it splits into whole two-character
        ' blocks; decryption returns that space too.
        If s.Length Mod 2 = 1 Then s = s & " "
        'klartext codieren und verschlüsseln
        t = ""
        'klartext in ganzzahl und zeichen zerlegen.
        For i = 0 To s.Length - 2 Step 2
            ' Two characters form one number; e.g. "AB" gives 65*256+66 = 16706.
            j = Asc(s.Substring(i, 1)) * 256 + Asc(s.Substring(i + 1, 1)) 'in ganzzahl codieren
            u = bigdual(j) 'in binärzahl wandeln
            u = potmod(u, y0, y1) 'verschlüsseln
            t = t & bigdez(u) & " "
        Next

        winout.tb2.Text = t  'schlüsseltext anzeigen
    End Sub

    Private Sub Button62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button62.Click
        'schlüsseltext einlesen
        t = winout.tb2.Text
        '###  schlüsseltext in teile zerlegen um zu decodieren:
        'text für schlüsselcodes
        'i durchlaufvariable Text
        'j durchlaufvariable textzeilen
        'a zähler für teile, ergibt sich aus j
        'b Feldinhalt sind dezimale Zahlen ohne Leerzeichen
        i = 0      'durchlaufvariable Text
        j = 0      'durchlaufvariable textzeilen
        s = ""
        'auf gelände erst mal feld einrichten
        txtline(0) = ""
        Do Until i = t.Length
            ' Every space starts a new entry and is copied into it, so entries look like " 123";
            ' consecutive spaces leave entries without digits.
            If t.Substring(i, 1) = " " Then
                j = j + 1      'neue zeile
                txtline(j) = "" 'anlegen & blocken
            End If
            txtline(j) = txtline(j) & t.Substring(i, 1)  'kopieren
            i += 1      'wachsen
        Loop
        'gefundenes feld entleeren (codezahlen isolieren)
        a = 0      'array dif() hochzählen
        For i = 0 To j   'j ist das obere Ende der Lese-Schleife
            b = numonly(txtline(i))
            ' Only positive values are kept, which drops those empty entries; dif is filled from
            ' index 1.
            If b > 0 Then a = a + 1 : dif(a) = b
        Next
        t = ""
        For i = 1 To a
            t = t & dif(i) & " "
        Next
        ' The ciphertext box is rewritten as the cleaned list, one space after each number.
        winout.tb2.Text = t
        'as schlüsseltext liste aller codezahlen n erzeugen
        'mit verschlüsselungschlüssel e
        'jetzt entschlüsseln
        s = ""
        b = numonly(TextBox39.Text)
        c = numonly(TextBox36.Text)
        y0 = bigdual(b) 'in duales Format
        y1 = bigdual(c)
        For i = 1 To a
            u = potmod(bigdual(dif(i)), y0, y1) 'entschlüsseln
            j = bigdez(u)           'zurücksetzen in dezimale zahl
            ' A result above 65535 cannot come from two character codes, so the key does not fit
            ' the text.
            If j > 65535 Then MsgBox("Verschlüsselter Text paßt nicht zu Schlüssel !") : Exit For
            'wandeln und anhängen an klartext
            s = s & Chr(j \ 256) & Chr(j Mod 256)
        Next
        winout.tb1.Text = s
    End Sub

    Private Sub Button63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button63.Click 'phi(n) modularinverses
        i = numonly(TextBox37.Text)
        If i < 9 Then MsgBox("kein sinnvoller wert in PHI(N)") : Exit Sub
        j = numonly(TextBox38.Text)
        a = inv(j, i)
        TextBox39.Text = a
    End Sub

End Class
