' Drives a cryptography and number-theory workbench: random numbers and passwords, RSA prime
' choice, Vigenère and autokey ciphers, tools for breaking Vigenère, anagram search over a word
' file, a modulo calculator on numbers held as binary digit strings, and a base converter. The
' cipher handlers read and write two boxes of the winout window, plain text in tb1 and cipher text
' in tb2, and write the cleaned input back so both line up letter for letter. Several tools pass
' their results along through the form's boxes in a set order: Button58 fills p and q for
' Button59, Button21 puts a block size into TextBox16 for Button22, and Button22's key in
' TextBox17 is then applied by Button23. Large numbers are turned into binary strings once with
' bigdual, computed on with the dual helpers and turned back into decimal with bigdez. The long
' loops call DoEvents and disable TabControl1 while they run, so no other handler can change the
' shared scratch fields such as s, t and u mid-run.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents info As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents math1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents wb As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents mono As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DomainUpDown2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents prim As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Zufall As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents rsa As System.Windows.Forms.TabPage
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields live as long as the form, so every handler that uses them shares one copy and
    ''' finds whatever the previous handler left in it. Reset a value before relying on it.
    ''' </summary>
    Dim a As Long
    Dim b As Long
    Dim c As Long
    Dim d As Long
    Dim e As Long
    Dim f As Long
    Dim i As Long
    Dim j As Long

    Dim v As Double
    Dim w As Double
    ''' <summary>
    ''' x, y and z carry Button24's letter count, coincidence index and key length estimate.
    ''' </summary>
    Dim x As Double

    Dim y As Double
    Dim z As Double
    Dim z1 As Double
    Dim z2 As Double
    Dim z3 As Double
    Dim z4 As Double
    Dim z5 As Double
    Dim z6 As Double
    Dim z7 As Double

    Dim x0 As Double
    Dim x1 As Double
    Dim x2 As Double
    Dim x3 As Double
    Dim x4 As Double
    Dim x5 As Double
    Dim x6 As Double
    Dim x7 As Double
    Dim x8 As Double
    Dim x9 As Double

    ''' <summary>
    ''' y0 to y2 receive binary-digit strings from abc and Button37, which the calling handler
    ''' passes straight on to the dual helpers.
    ''' </summary>
    Dim y0 As String
    Dim y1 As String
    Dim y2 As String
    Dim y3 As String
    Dim y4 As String
    Dim y5 As String
    Dim y6 As String
    Dim y7 As String
    Dim y8 As String
    Dim y9 As String

    Dim u1 As String
    Dim u2 As String

    ''' <summary>
    ''' s, t and u are the main working strings: in the cipher handlers s is the cleaned input, t
    ''' the output being built and u the key or key stream; the swap buttons borrow s as a
    ''' temporary, and Button38 and Button39 use it to hold konvert's result.
    ''' </summary>
    Dim s As String
    Dim t As String
    Dim u As String

    Public mark As Boolean
    Public morseoff As Boolean

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Started by Form1_FormClosing: fades the window out in steps of 0.02 like start's
        ' Timer1_Tick, then lets the close through. The splash is only hidden, so the whole
        ' program is ended.
        fadeout = True
        ' At 0.02 per tick, a window starting at opacity 1 needs about 50 ticks before the else
        ' branch runs.
        If fade > 0 Then
            fade -= 0.02
            Opacity = fade
        Else
            Timer1.Enabled = False
            ' Set before Application.Exit because Exit raises the closing event again, and this
            ' flag is what that handler must see to allow the close.
            oktoclose = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Every pointer move over the form's own surface raises it above the program's other windows,
    ''' except while the form is disabled.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Me.Enabled Then Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Draws a new whole number between the two bounds each time the pointer moves over
    ''' PictureBox5, so sweeping the mouse keeps re-rolling it.
    ''' </summary>
    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        ' Bounds that are no whole numbers or are the wrong way round are ignored.
        Dim lo, hi As Integer
        If Not Integer.TryParse(TextBox2.Text, lo) Or Not Integer.TryParse(TextBox3.Text, hi) Then Exit Sub
        If lo > hi Then Exit Sub
        ' Randomize reseeds from the system timer on every move.
        Randomize()
        ' Rnd is below 1, so Int(...) runs from 0 to hi - lo and both bounds can come out.
        j = lo + Int((CDbl(hi) - lo + 1) * Rnd())
        TextBox29.Text = j
    End Sub

    ''' <summary>
    ''' Builds a password of the requested length by drawing each character independently, with
    ''' repetition, from the pool.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' The characters of all ticked classes form one pool to draw from.
        s = ""
        If CheckBox9.Checked Then s &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        If CheckBox10.Checked Then s &= "abcdefghijklmnopqrstuvwxyz"
        If CheckBox11.Checked Then s &= "äöüÄÖÜß"
        If CheckBox12.Checked Then s &= "!§$%&/()=?*+#-_.:,;<>@"
        If CheckBox13.Checked Then s &= "0123456789"
        If s = "" Then MsgBox("Bitte wähle mindestens eine Zeichenart aus !") : Exit Sub
        ' The length comes from TextBox30 through numonly; 0 or less is rejected on the next line.
        a = numonly(TextBox30.Text)
        If a < 1 Then MsgBox("Die Zeichenanzahl sollte mindestens '1' betragen !") : Exit Sub
        Randomize()
        t = ""
        For i = 1 To a
            ' Int(s.Length * Rnd()) is an index from 0 to s.Length - 1: with only digits ticked,
            ' 10 * Rnd gives 0 to 9. Each class weighs by its size, so a letter class comes up
            ' more often than the seven umlauts.
            t &= s.Substring(Int(s.Length * Rnd()), 1)
        Next
        TextBox31.Text = t
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' Two different primes from 257 to 999: N = p*q is then above 65536, so every
        ' two-character block of Button61 is below N, and small enough for the Long arithmetic.
        Randomize()
        Do
            ' 743 * Rnd is below 743, so a runs from 257 to 999; the loop redraws until a prime
            ' comes up.
            a = 257 + Int(743 * Rnd())
        Loop Until isprime(a)
        ' b is drawn the same way and redrawn until it is prime and differs from a.
        Do
            b = 257 + Int(743 * Rnd())
        Loop Until isprime(b) And b <> a
        ' The pair is only shown here; Button59 reads it back from these boxes, so the user may
        ' also type a pair of their own.
        TextBox34.Text = a
        TextBox35.Text = b
    End Sub

    ''' <summary>
    ''' Computes the RSA modulus N = p*q and phi(N) = (p - 1)(q - 1) from the two boxes; with p =
    ''' 257 and q = 263 that is N = 67591 and phi = 256 * 262 = 67072.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        a = numonly(TextBox34.Text)
        b = numonly(TextBox35.Text)
        ' The size check keeps p*q within Long and isprime short.
        If CDbl(a) * b >= 1.0E+18 Then MsgBox("p und q sind zu groß !") : Exit Sub
        If Not isprime(a) Or Not isprime(b) Then MsgBox("p und q müssen Primzahlen sein !") : Exit Sub
        TextBox36.Text = a * b
        TextBox37.Text = (a - 1) * (b - 1)
    End Sub

    ''' <summary>
    ''' Encrypts winout.tb1 into tb2 with the code word in TextBox15, cleaning both through alphonly
    ''' first and writing the cleaned text back.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        TextBox15.Text = alphonly(TextBox15.Text)
        u = TextBox15.Text
        Label36.Text = u.Length
        If u = "" Then MsgBox("Bitte gib ein Codewort ein !") : Exit Sub
        s = alphonly(winout.tb1.Text)
        winout.tb1.Text = s
        ' Empty plain text leaves tb2 as it was.
        If s = "" Then Exit Sub
        t = ""
        ' The formula needs s and u to hold only the letters a to z, since 97 is the code of "a"
        ' and subtracting it maps "a" to 0 and "z" to 25.
        For i = 0 To s.Length - 1
            ' Vigenère: each letter is shifted by the code word letter at its position, the code
            ' word repeated. With code word "kryptos", "h" (7) + "k" (10) gives 17, "r".
            t = t & Chr((Asc(s.Substring(i, 1)) - 97 + Asc(u.Substring(i Mod u.Length, 1)) - 97) Mod 26 + 97)
        Next
        winout.tb2.Text = t
    End Sub

    ''' <summary>
    ''' Decrypts winout.tb2 into tb1 with the code word in TextBox15, undoing Button19.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextBox15.Text = alphonly(TextBox15.Text)
        u = TextBox15.Text
        Label36.Text = u.Length
        If u = "" Then MsgBox("Bitte gib ein Codewort ein !") : Exit Sub
        s = alphonly(winout.tb2.Text)
        winout.tb2.Text = s
        If s = "" Then Exit Sub
        t = ""
        ' "r" (17) with code letter "k" (10) gives 17 + 26 - 10 = 33, and 33 mod 26 is 7, "h", the
        ' letter Button19 started from.
        For i = 0 To s.Length - 1
            ' 26 is added before subtracting the shift, since VB Mod keeps the sign.
            t = t & Chr((Asc(s.Substring(i, 1)) - 97 + 26 - (Asc(u.Substring(i Mod u.Length, 1)) - 97)) Mod 26 + 97)
        Next
        winout.tb1.Text = t
    End Sub

    ''' <summary>
    ''' Autokey encryption of winout.tb1 into tb2 with the key in TextBox21.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        TextBox21.Text = alphonly(TextBox21.Text)
        If TextBox21.Text = "" Then MsgBox("Bitte gib einen Schlüssel ein !") : Exit Sub
        s = alphonly(winout.tb1.Text)
        winout.tb1.Text = s
        If s = "" Then Exit Sub
        ' Autokey: the key stream is the key followed by the plain text itself.
        u = TextBox21.Text & s
        t = ""
        ' u is longer than s by the key, so u.Substring(i, 1) stays in range; with key "k" and
        ' plain text "hi", u is "khi", "h" + "k" gives "r", "i" (8) + "h" (7) gives "p", so the
        ' result is "rp".
        For i = 0 To s.Length - 1
            t = t & Chr((Asc(s.Substring(i, 1)) - 97 + Asc(u.Substring(i, 1)) - 97) Mod 26 + 97)
        Next
        winout.tb2.Text = t
    End Sub

    ''' <summary>
    ''' Autokey decryption of tb2 into tb1; the key stream has to be rebuilt from the plain text as
    ''' it is recovered, so letters are decoded strictly from left to right.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TextBox21.Text = alphonly(TextBox21.Text)
        If TextBox21.Text = "" Then MsgBox("Bitte gib einen Schlüssel ein !") : Exit Sub
        s = alphonly(winout.tb2.Text)
        winout.tb2.Text = s
        If s = "" Then Exit Sub
        u = TextBox21.Text
        t = ""
        ' Decrypting "rp" with key "k": "r" - "k" gives "h" and u becomes "kh", then "p" (15) -
        ' "h" (7) gives 8, "i".
        For i = 0 To s.Length - 1
            t = t & Chr((Asc(s.Substring(i, 1)) - 97 + 26 - (Asc(u.Substring(i, 1)) - 97)) Mod 26 + 97)
            ' Each recovered letter extends the key stream, so u stays ahead of i.
            u = u & t.Substring(i, 1)
        Next
        winout.tb1.Text = t
    End Sub

    ''' <summary>
    ''' Applies a substitution table: each cipher letter of tb2 is replaced by the text of
    ''' statistik's box for that letter, the boxes indexed 0 for "a" to 25 for "z". Empty cipher
    ''' text simply empties tb1.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Only enabled while statistik is open, so its buchstabeneu boxes exist.
        t = alphonly(winout.tb2.Text)
        winout.tb2.Text = t
        s = ""
        For i = 0 To t.Length - 1
            u = statistik.buchstabeneu(Asc(t.Substring(i, 1)) - 97).Text
            ' A box still holding "." is written as the cipher letter in upper case when CheckBox6
            ' is ticked, so those places stand out; otherwise the dot itself goes into the output.
            If u = "." And CheckBox6.Checked Then u = t.Substring(i, 1).ToUpper
            s = s & u
        Next
        winout.tb1.Text = s
    End Sub

    ''' <summary>
    ''' Estimates the Vigenère key length from repeated three-letter groups: it collects the
    ''' distances between repeats, counts for each size 1 to 100 how many distances it divides, and
    ''' puts the chosen size into TextBox16 for Button22.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        t = alphonly(winout.tb2.Text)
        winout.tb2.Text = t
        If t = "" Then Exit Sub
        ' DoEvents inside the loops lets other events run, so the tabs stay disabled until the end
        ' to keep other handlers off the shared fields.
        TabControl1.Enabled = False
        ProgressBar4.Visible = True
        Label41.Visible = True
        Label41.Text = "1/2"
        Label41.Refresh()
        ProgressBar4.Maximum = t.Length
        ' Last start position (plus 1, so 0 means unseen) of each three-letter group, indexed by
        ' its letters as a base-26 number: "aba" is (0 * 26 + 1) * 26 + 0 = 26.
        Dim last(17575) As Long
        a = 0
        ' For text shorter than three letters the loop does not run and a stays 0, which leads to
        ' the message after the loops.
        For i = 0 To t.Length - 3
            b = ((Asc(t.Substring(i, 1)) - 97) * 26 + Asc(t.Substring(i + 1, 1)) - 97) * 26 + Asc(t.Substring(i + 2, 1)) - 97
            ' The distance to the previous occurrence of the same group is kept.
            If last(b) > 0 Then a += 1 : dif(a) = i + 1 - last(b)
            ' In "abcxabc" the second "abc" starts at 4, finds the stored 1 and records the
            ' distance 4 + 1 - 1 = 4.
            last(b) = i + 1
            ProgressBar4.Value = i
            Application.DoEvents()
        Next
        Label41.Text = "2/2"
        Label41.Refresh()
        ProgressBar4.Maximum = 100
        ' difmod(b) counts the distances that b divides; size 1 divides every distance and is left
        ' out when choosing.
        For b = 1 To 100
            difmod(b) = 0
            For i = 1 To a
                If dif(i) Mod b = 0 Then difmod(b) += 1
            Next
            ProgressBar4.Value = b
            Application.DoEvents()
        Next
        ProgressBar4.Visible = False
        Label41.Visible = False
        TabControl1.Enabled = True
        If a = 0 Then MsgBox("Keine wiederholten Buchstabengruppen gefunden.") : Exit Sub
        ' A size divides all distances its multiples divide, so small sizes count high, while
        ' twice the key length divides only about half of the key length's distances. So the
        ' block size is the largest size from 2 whose count is at least 80 % of the highest.
        c = 0
        ' c becomes the highest count among sizes 2 to 100.
        For b = 2 To 100
            If difmod(b) > c Then c = difmod(b)
        Next
        d = 1
        ' With distances 6, 12 and 18, sizes 2, 3 and 6 count 3 each while 4, 9, 12 and 18 count
        ' 1; 80 % of 3 is 2.4, so d is 6. If no size from 2 divides any distance, d stays 1.
        For b = 2 To 100
            If difmod(b) > 0 And difmod(b) >= 0.8 * c Then d = b
        Next
        TextBox16.Text = d
    End Sub

    ''' <summary>
    ''' Guesses one key letter per column for the block size in TextBox16, taking the most frequent
    ''' cipher letter in each column to stand for "e".
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        t = alphonly(winout.tb2.Text)
        winout.tb2.Text = t
        If t = "" Then Exit Sub
        d = numonly(TextBox16.Text)
        ' Since d is at most the text length, each column from 0 to d - 1 holds at least one
        ' letter.
        If d < 1 Or d > t.Length Then MsgBox("Die Blockgröße muss zwischen 1 und " & t.Length & " liegen !") : Exit Sub
        s = ""
        For b = 0 To d - 1
            ' Column b holds the letters at positions b, b + d, b + 2d, ...
            For j = 0 To 25
                statcount(j) = 0
            Next
            For i = b To t.Length - 1 Step d
                statcount(Asc(t.Substring(i, 1)) - 97) += 1
            Next
            ' Only a strictly higher count replaces c, so on a tie the earlier letter of the
            ' alphabet wins.
            c = 0
            For j = 1 To 25
                If statcount(j) > statcount(c) Then c = j
            Next
            ' The most frequent letter is taken as the image of "e" (4), so the key letter is
            ' its shift: "i" (8) gives "e" - 4 = 4, "e".
            s = s & Chr((c - 4 + 26) Mod 26 + 97)
        Next
        TextBox17.Text = s
    End Sub

    ''' <summary>
    ''' Decrypts tb2 into tb1 as Button20 does, but with the key word guessed into TextBox17.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBox17.Text = alphonly(TextBox17.Text)
        u = TextBox17.Text
        If u = "" Then MsgBox("Noch kein Schlüsselwort ermittelt !") : Exit Sub
        s = alphonly(winout.tb2.Text)
        winout.tb2.Text = s
        If s = "" Then Exit Sub
        t = ""
        For i = 0 To s.Length - 1
            t = t & Chr((Asc(s.Substring(i, 1)) - 97 + 26 - (Asc(u.Substring(i Mod u.Length, 1)) - 97)) Mod 26 + 97)
        Next
        winout.tb1.Text = t
    End Sub

    ''' <summary>
    ''' Shows the coincidence index of tb2's letters and the key length it suggests.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        t = alphonly(winout.tb2.Text)
        winout.tb2.Text = t
        ' The index needs at least two letters.
        If t.Length < 2 Then Exit Sub
        For j = 0 To 25
            statcount(j) = 0
        Next
        For i = 0 To t.Length - 1
            statcount(Asc(t.Substring(i, 1)) - 97) += 1
        Next
        x = t.Length
        y = 0
        For j = 0 To 25
            ' Counts ordered pairs of equal letters: a letter seen 3 times adds 3 * 2 = 6.
            y = y + statcount(j) * (statcount(j) - 1)
        Next
        ' Koinzidenzindex I = sum n_i(n_i - 1) / (n(n - 1)); German text has 0.0762, random
        ' text 0.0385. The Double division gives infinity rather than an error when the
        ' estimate's divisor is 0.
        y = y / (x * (x - 1))
        ' With 100 letters an index of 0.0762 gives 3.77 / 3.77 = 1, a single alphabet, and an
        ' index of 0.0385 gives 3.77 / 0.0377 = 100.
        z = 0.0377 * x / ((x - 1) * y - 0.0385 * x + 0.0762)
        Label57.Text = t.Length
        Label58.Text = Format(y, "0.0000")
        Label59.Text = Format(z, "0.00")
    End Sub

    ''' <summary>
    ''' Lets the user pick the word file for Button26; ofd is shared with Button30, so FileName is
    ''' cleared to avoid preselecting the other handler's choice.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        With ofd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox19.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the word file named in TextBox19 into txtline, then starts perm with an empty first
    ''' argument and the letters of TextBox18 in lower case.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Not IO.File.Exists(TextBox19.Text) Then MsgBox("Datei '" & TextBox19.Text & "' existiert nicht !") : Exit Sub
        If TextBox18.Text = "" Then MsgBox("Noch keine Zeichenfolge angegeben !") : Exit Sub
        ' perm compares against Form1's txtline(1 .. anzahl), so the dictionary is copied over.
        readfile(TextBox19.Text)
        anzahl = zeilen
        For i = 1 To anzahl
            txtline(i) = iofunk1.txtline(i)
        Next
        TextBox20.Text = ""
        perm("", TextBox18.Text.ToLower())
    End Sub

    ''' <summary>
    ''' Same picker as Button25, for Button31's word file.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        With ofd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox23.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads the word file in TextBox23 and runs perm2 for each word: all of them when RadioButton1
    ''' is checked, otherwise only those whose length equals the number in TextBox25.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If Not IO.File.Exists(TextBox23.Text) Then MsgBox("Datei '" & TextBox23.Text & "' existiert nicht !") : Exit Sub
        readfile(TextBox23.Text)
        anzahl = zeilen
        For i = 1 To anzahl
            txtline(i) = iofunk1.txtline(i)
        Next
        ' Rows from an earlier run are dropped before the new search.
        DataGridView1.Rows.Clear()
        ' perm2 pumps messages, so the tabs stay disabled until the search ends.
        TabControl1.Enabled = False
        ProgressBar6.Maximum = anzahl
        ' perm2 compares the word in line startline only with the lines from startline on.
        For startline = 1 To anzahl
            ' Val reads the leading digits of TextBox25, giving 0 for text without any; with
            ' RadioButton1 checked the length test does not matter.
            If RadioButton1.Checked Or txtline(startline).Length = Val(TextBox25.Text) Then
                perm2("", txtline(startline))
            End If
            ProgressBar6.Value = startline
        Next
        TabControl1.Enabled = True
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Least common multiple of TextBox27 and TextBox28: 4 and 6 have ggT 2, so the result is 4
        ' / 2 * 6 = 12; dividing before multiplying keeps the intermediate number small.
        y0 = bigdual(dezimalonly(TextBox27.Text))
        y1 = bigdual(dezimalonly(TextBox28.Text))
        ' kgV is taken of numbers above 0 (and dualggt2 never ends when both are 0).
        If y0 = "0" Or y1 = "0" Then MsgBox("Bitte gib zwei Zahlen größer 0 ein.") : Exit Sub
        ' kgV(a, b) = a / ggT(a, b) * b
        Label67.Text = bigdez(dualmult(dualdiv(y0, dualggt2(y0, y1)), y1))
    End Sub

    ''' <summary>
    ''' Euler's phi of the number in TextBox22, found by splitting off prime factors one at a time
    ''' with isdualprime.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        TextBox22.Text = dezimalonly(TextBox22.Text)
        dualzahl = bigdual(TextBox22.Text)
        If dualzahl = "0" Then MsgBox("Bitte gib eine Zahl n größer 0 ein.") : Exit Sub
        ' Factors n as Button5 does. isdualprime gives the smallest divisor, so equal primes come
        ' one after another, and each new prime p turns PHI into PHI / p * (p - 1).
        s = dualzahl
        ' t holds the last prime applied, so a repeated factor changes PHI only once.
        t = ""
        ' n = 12: the first 2 makes s = 12 / 2 * 1 = 6, the second 2 is skipped, then 3 makes s =
        ' 6 / 3 * 2 = 4, so PHI(12) = 4. For n = 1 the loop does not run and PHI is 1.
        Do Until dualzahl = "1"
            teiler = isdualprime(dualzahl)
            ' When isdualprime gives "0", the remaining number itself is taken as the next prime
            ' factor.
            If teiler = "0" Then teiler = dualzahl
            If teiler <> t Then s = dualmult(dualdiv(s, teiler), dualdif(teiler, "1")) : t = teiler
            dualzahl = dualdiv(dualzahl, teiler)
        Loop
        Label62.Text = "PHI (n) = " & bigdez(s)
    End Sub

    ''' <summary>
    ''' Reads a, b and c of the Modulo Taschenrechner as binary strings into y0, y1 and y2. Returns
    ''' False after a message when the divisor named by teil ("b" or "c") is 0.
    ''' </summary>
    Private Function abc(Optional ByVal teil As String = "") As Boolean
        y0 = bigdual(dezimalonly(RichTextBox1.Text))
        y1 = bigdual(dezimalonly(RichTextBox2.Text))
        y2 = bigdual(dezimalonly(RichTextBox3.Text))
        ' Without teil nothing is checked and the result is always True, so sum, difference,
        ' product, power and root accept 0.
        If (teil = "b" And y1 = "0") Or (teil = "c" And y2 = "0") Then MsgBox(teil & " darf nicht 0 sein.") : Return False
        Return True
    End Function

    ''' <summary>
    ''' Each calculator button reads all three boxes through abc, names the divisor that has to be
    ''' nonzero, and writes its result in decimal to RichTextBox4.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(y0, y2))
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(y1, y2))
    End Sub

    ''' <summary>
    ''' Swaps a and b; s is only borrowed for the swap.
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        s = RichTextBox1.Text : RichTextBox1.Text = RichTextBox2.Text : RichTextBox2.Text = s
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If abc("b") Then RichTextBox4.Text = bigdez(dualdiv(y0, y1))
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        If abc() Then RichTextBox4.Text = bigdez(dualadd(y0, y1))
    End Sub

    ''' <summary>
    ''' (a + b) mod c: the full sum is formed before reducing.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(dualadd(y0, y1), y2))
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        If abc() Then RichTextBox4.Text = bigdez(dualdif(y0, y1))
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(dualdif(y0, y1), y2))
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If abc() Then RichTextBox4.Text = bigdez(dualmult(y0, y1))
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(dualmult(y0, y1), y2))
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' The outer mod makes a ^ 0 mod 1 come out 0, not potmod's 1.
        If abc("c") Then RichTextBox4.Text = bigdez(dualmod(potmod(y0, y1, y2), y2))
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        If abc() Then RichTextBox4.Text = bigdez(pot(y0, y1))
    End Sub

    ''' <summary>
    ''' abc is called only to load the boxes; with no teil it cannot fail.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        abc()
        ' dualggt2 never ends when both are 0.
        If y0 = "0" And y1 = "0" Then MsgBox("a und b dürfen nicht beide 0 sein.") : Exit Sub
        RichTextBox4.Text = bigdez(dualggt2(y0, y1))
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        s = RichTextBox1.Text : RichTextBox1.Text = RichTextBox3.Text : RichTextBox3.Text = s
    End Sub

    ''' <summary>
    ''' Moves the last result into a and the old a into the result box, so results can be chained.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        s = RichTextBox1.Text : RichTextBox1.Text = RichTextBox4.Text : RichTextBox4.Text = s
    End Sub

    ''' <summary>
    ''' Only y0 is used, though abc reads b and c as well.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If abc() Then RichTextBox4.Text = bigdez(dualsqrt(y0))
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        If Not abc("c") Then Exit Sub
        ' An inverse exists only when ggT(a, c) is 1: for a = 3 and c = 7 it is 5, since 15 = 2 *
        ' 7 + 1; for a = 4 and c = 6 there is none.
        If dualggt2(y0, y2) <> "1" Then MsgBox("a hat kein Inverses modulo c, denn ggT(a, c) ist nicht 1.") : Exit Sub
        ' The outer mod makes the inverse modulo 1 come out 0.
        RichTextBox4.Text = bigdez(dualmod(dualinv(y0, y2), y2))
    End Sub

    ''' <summary>
    ''' Reads s in the first base ticked in q and returns it in the first base ticked in z, both in
    ''' the order dezimal, dual, hexadezimal, oktal. Nothing, after a message, if a side has none.
    ''' </summary>
    Private Function konvert(ByVal s As String, ByVal q() As CheckBox, ByVal z() As CheckBox) As String
        ' The input is lower-cased before any filter sees it, so hexadecimal digits typed as
        ' capitals reach hexaonly as small ones.
        s = s.ToLower()
        ' Every base is converted through binary, so four readers and four writers cover all
        ' sixteen pairs; only the first ticked box on each side counts.
        If q(0).Checked Then
            s = bigdual(dezimalonly(s))
        ElseIf q(1).Checked Then
            s = dualonly(s)
        ElseIf q(2).Checked Then
            s = bighexdual(hexaonly(s))
        ElseIf q(3).Checked Then
            s = bigoktdual(oktalonly(s))
        Else
            ' The target side is not looked at when the source side has none ticked, so one
            ' message covers both cases.
            MsgBox("Bitte wähle auf beiden Seiten eine Basis.") : Return Nothing
        End If
        s = dualnorm(s)
        If z(0).Checked Then Return bigdez(s)
        If z(1).Checked Then Return s
        If z(2).Checked Then Return bigdualhex(s)
        If z(3).Checked Then Return bigdualokt(s)
        MsgBox("Bitte wähle auf beiden Seiten eine Basis.")
        Return Nothing
    End Function

    ''' <summary>
    ''' Converts rtb1 into rtb2, reading with the cbq boxes and writing with the cbz boxes; a result
    ''' of Nothing leaves rtb2 unchanged.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        s = konvert(rtb1.Text, {cbq1, cbq2, cbq3, cbq4}, {cbz1, cbz2, cbz3, cbz4})
        If s IsNot Nothing Then rtb2.Text = s
    End Sub

    ''' <summary>
    ''' The reverse direction: the same boxes with their roles swapped, converting rtb2 into rtb1.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        s = konvert(rtb2.Text, {cbz1, cbz2, cbz3, cbz4}, {cbq1, cbq2, cbq3, cbq4})
        If s IsNot Nothing Then rtb1.Text = s
    End Sub

End Class
