' Builds several text and cipher tools on one form, all working through shared fields (a, b, c, d,
' i, s, t, x), the txtline buffer and the enc/dec tables. The file tools load lines with readfile
' into iofunk1.txtline, then copy them into the form's txtline. There they optionally blank
' duplicates, sort and compact the lines, and write them back through iofunk1.txtline, zeilen and
' writefile. The cipher tools fill enc and dec as a letter substitution, or apply an affine
' formula with a multiplier and a shift. Results appear in the winout window's tb1 (plain text)
' and tb2 (cipher text).
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts and lists every b from 1 to a for which ggt(a, b) returns 1, and shows the count as
    ''' PHI. The tab control is disabled because Application.DoEvents lets other clicks run while
    ''' the loop is still going.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox5.Text = numonly(TextBox5.Text)
        TabControl1.Enabled = False
        a = TextBox5.Text
        TextBox6.Text = ""
        Label9.Text = "PHI = "
        If a > 0 Then
            ' An input of 1 skips the loop and its progress bar, and prints 1 directly.
            If a = 1 Then
                Label9.Text = Label9.Text & " 1"
                TextBox6.Text = " 1"
            Else
                ProgressBar5.Visible = True
                ProgressBar5.Maximum = a
                c = 0
                For b = 1 To a
                    If ggt(a, b) = 1 Then
                        c += 1
                        TextBox6.Text = TextBox6.Text & "  " & b
                        Label9.Text = "PHI =  " & c
                    End If
                    ProgressBar5.Value = b
                    Application.DoEvents()
                Next
                ProgressBar5.Visible = False
            End If
        End If
        TabControl1.Enabled = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        With ofd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox7.Text = .FileName
            End If
        End With
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        With ofd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox8.Text = .FileName
            End If
        End With
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        With sfd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox9.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Merges two line files into one target, optionally removing repeated lines and sorting, with
    ''' Label15 showing the current pass.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Label15.Text = ""
        If Not IO.File.Exists(TextBox7.Text) Then MsgBox("Quelle 1 : " & TextBox7.Text & " existiert nicht !") : Exit Sub
        If Not IO.File.Exists(TextBox8.Text) Then MsgBox("Quelle 2 : " & TextBox8.Text & " existiert nicht !") : Exit Sub
        If TextBox9.Text = "" Then MsgBox("Noch kein Ziel angegeben !") : Exit Sub
        readfile(TextBox7.Text)
        a = zeilen
        ' The first file fills txtline(1..a); the second is appended at txtline(a+1..a+b), so
        ' later passes treat both as one list of a+b lines.
        For i = 1 To a
            txtline(i) = iofunk1.txtline(i)
        Next
        readfile(TextBox8.Text)
        b = zeilen
        For i = 1 To b
            txtline(a + i) = iofunk1.txtline(i)
        Next

        ' Any existing target file is deleted before writefile is called at the end.
        If Not IO.File.Exists(TextBox9.Text) Then
        Else
            IO.File.Delete(TextBox9.Text)
        End If

        If CheckBox1.Checked Then
            ProgressBar1.Visible = True
            Label15.Visible = True
            If CheckBox2.Checked Then
                Label15.Text = "1/2"
            Else
                Label15.Text = "1/1"
            End If
            Label15.Refresh()

            ' d is the number of line pairs compared, n(n-1)/2 for n = a+b lines. x scales the
            ' running count so that reaching d would give a progress value of 1,000,000,000.
            d = (a + b) * (a + b - 1) / 2
            x = 1000000000 / d
            d = 0
            ' A later line equal to an earlier non-empty line is set to "" instead of being
            ' removed. This keeps the indexes fixed, and blanks count as deleted from then on.
            For i = 1 To a + b - 1
                If txtline(i) <> "" Then
                    For c = i + 1 To a + b
                        If txtline(i) = txtline(c) Then
                            txtline(c) = ""
                        End If
                    Next
                End If
                d = d + a + b - i - 1
                ProgressBar1.Value = d * x
                ProgressBar1.Refresh()
            Next
            ProgressBar1.Visible = False
            Label15.Visible = False
        End If

        If CheckBox2.Checked Then
            ProgressBar1.Visible = True
            Label15.Visible = True
            If CheckBox1.Checked Then
                Label15.Text = "2/2"
            Else
                Label15.Text = "1/1"
            End If
            Label15.Refresh()
            d = (a + b) * (a + b - 1) / 2
            x = 1000000000 / d
            d = 0
            ' An exchange sort: each position i swaps with any later line that compares smaller.
            ' Blank lines are never swapped, so they stay where they are until compaction.
            For i = 1 To a + b - 1
                If txtline(i) <> "" Then
                    For c = i + 1 To a + b
                        If txtline(i) > txtline(c) And txtline(c) <> "" Then
                            s = txtline(i)
                            txtline(i) = txtline(c)
                            txtline(c) = s
                        End If
                    Next
                End If
                d = d + a + b - i - 1
                ProgressBar1.Value = d * x
                ProgressBar1.Refresh()
            Next
            ProgressBar1.Visible = False
            Label15.Visible = False
        End If

        ' Compaction: c counts the blanks seen so far, and each kept line moves down by c. For
        ' example, "x", "", "y" puts "y" at index 2, and zeilen becomes 2.
        c = 0
        For i = 1 To a + b
            If txtline(i) = "" Then
                c += 1
            Else
                iofunk1.txtline(i - c) = txtline(i)
            End If
        Next
        zeilen = a + b - c
        writefile(TextBox9.Text)
        MsgBox("Vorgang erfolgreich beendet. Gesamtzeilen : " & a + b - c)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        With ofd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox10.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Splits every line of the source file into lowercase words and keeps those at least as long
    ''' as TextBox11. It can then remove duplicates, sort alphabetically and/or sort by length
    ''' before writing the words out.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Not IO.File.Exists(TextBox10.Text) Then MsgBox("Datei '" & TextBox10.Text & "' existiert nicht !") : Exit Sub
        If TextBox12.Text = "" Then MsgBox("Noch kein Ziel angegeben !") : Exit Sub
        If Not IsNumeric(TextBox11.Text) Then MsgBox("Bitte gib eine Mindestlänge ein !") : Exit Sub
        ' All early exits are above this line, so the tab control is always re-enabled at the
        ' end.
        TabControl1.Enabled = False
        readfile(TextBox10.Text)
        a = zeilen
        b = 0
        For i = 1 To a
            s = iofunk1.txtline(i)
            s = s.ToLowerInvariant
            t = ""
            Do While s <> ""
                ' Any character outside a to z, other than ä, ü, ö and ß, ends the current word.
                ' That character is dropped, and the word is stored only if it is long enough.
                If (s.Substring(0, 1) < "a" Or s.Substring(0, 1) > "z") And Not (s.Substring(0, 1) = "ä" Or s.Substring(0, 1) = "ü" Or s.Substring(0, 1) = "ö" Or s.Substring(0, 1) = "ß") Then
                    s = s.Substring(1, s.Length - 1)
                    If t.Length >= CLng(TextBox11.Text) Then
                        b += 1 : txtline(b) = t
                    End If
                    t = ""
                Else
                    If s.Substring(0, 1) = "ä" Or s.Substring(0, 1) = "ü" Or s.Substring(0, 1) = "ö" Or s.Substring(0, 1) = "ß" Then
                        ' With CheckBox3 checked, umlauts and ß are written as two letters. For
                        ' example, "größe!" becomes "groesse", which is 7 letters long when the
                        ' "!" ends it.
                        If CheckBox3.Checked = True Then
                            If s.Substring(0, 1) = "ä" Then t = t & "ae"
                            If s.Substring(0, 1) = "ü" Then t = t & "ue"
                            If s.Substring(0, 1) = "ö" Then t = t & "oe"
                            If s.Substring(0, 1) = "ß" Then t = t & "ss"
                        Else
                            t = t & s.Substring(0, 1)
                        End If
                        s = s.Substring(1, s.Length - 1)
                    Else
                        t = t & s.Substring(0, 1)
                        s = s.Substring(1, s.Length - 1)
                    End If
                End If
            Loop
            ' A word that runs to the end of the line has no separator after it, so it is checked
            ' and stored here.
            If t.Length >= CLng(TextBox11.Text) Then
                b += 1 : txtline(b) = t
            End If
        Next

        If Not IO.File.Exists(TextBox12.Text) Then
        Else
            IO.File.Delete(TextBox12.Text)
        End If

        If CheckBox4.Checked Then
            ProgressBar2.Visible = True
            Label19.Visible = True
            If CheckBox5.Checked Or CheckBox8.Checked Then
                Label19.Text = "1/2"
            Else
                Label19.Text = "1/1"
            End If
            Label19.Refresh()

            ' Progress uses the same pair-count scaling as the merge tool, with b words in place
            ' of a+b lines.
            d = b * (b - 1) / 2
            x = 1000000000 / d
            d = 0
            For i = 1 To b - 1
                If txtline(i) <> "" Then
                    For c = i + 1 To b
                        If txtline(i) = txtline(c) Then
                            txtline(c) = ""
                        End If
                    Next
                End If
                d = d + b - i - 1
                ProgressBar2.Value = d * x
                ProgressBar2.Refresh()
            Next
            ProgressBar2.Visible = False
            Label19.Visible = False
        End If

        If CheckBox5.Checked Then
            ProgressBar2.Visible = True
            Label19.Visible = True
            If CheckBox4.Checked Then
                Label19.Text = "2/2"
            Else
                Label19.Text = "1/1"
            End If

            d = b * (b - 1) / 2
            x = 1000000000 / d
            d = 0
            For i = 1 To b - 1
                If txtline(i) <> "" Then
                    For c = i + 1 To b
                        If txtline(i) > txtline(c) And txtline(c) <> "" Then
                            s = txtline(i)
                            txtline(i) = txtline(c)
                            txtline(c) = s
                        End If
                    Next
                End If
                d = d + b - i - 1
                ProgressBar2.Value = d * x
                Application.DoEvents()
            Next
            ProgressBar2.Visible = False
            Label19.Visible = False
        End If

        ' Exchange sort by word length, shortest first; blank entries stay in place. It runs after
        ' the alphabetical pass, so when both are checked the length order is what ends up in the
        ' file.
        If CheckBox8.Checked Then
            ProgressBar2.Visible = True
            Label19.Visible = True
            If CheckBox4.Checked Then
                Label19.Text = "2/2"
            Else
                Label19.Text = "1/1"
            End If
            d = b * (b - 1) / 2
            x = 1000000000 / d
            d = 0
            For i = 1 To b - 1
                If txtline(i) <> "" Then
                    For c = i + 1 To b
                        If txtline(i).Length > txtline(c).Length And txtline(c) <> "" Then
                            s = txtline(i)
                            txtline(i) = txtline(c)
                            txtline(c) = s
                        End If
                    Next
                End If
                d = d + b - i - 1
                ProgressBar2.Value = d * x
                Application.DoEvents()
            Next
            ProgressBar2.Visible = False
            Label19.Visible = False
        End If

        ' Compacts out the blanked duplicates as in the merge tool, so zeilen gets the number of
        ' words that remain.
        c = 0
        For i = 1 To b
            If txtline(i) = "" Then
                c += 1
            Else
                iofunk1.txtline(i - c) = txtline(i)
            End If
        Next
        zeilen = b - c
        writefile(TextBox12.Text)
        MsgBox("Vorgang erfolgreich beendet. Gesamtzeilen : " & b - c)
        TabControl1.Enabled = True
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        With sfd
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                TextBox12.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds a keyword substitution alphabet. The key's distinct letters are placed starting at
    ''' the position of ComboBox1's letter, and the unused letters follow in alphabetical order,
    ''' wrapping past z back to a.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = alphonly(TextBox1.Text)
        ComboBox1.Text = alphonly(ComboBox1.Text).Substring(0, 1)
        ' stdchrset marks letters a to z by index Asc - 97. It first records the key letters
        ' already taken, so "hello" yields "helo".
        For i = 0 To 25
            stdchrset(i) = False
        Next
        t = ""
        For i = 0 To TextBox1.Text.Length - 1
            If stdchrset(Asc(TextBox1.Text.Substring(i, 1)) - 97) = False Then
                t = t & TextBox1.Text.Substring(i, 1)
                stdchrset(Asc(TextBox1.Text.Substring(i, 1)) - 97) = True
            End If
        Next
        Label25.Text = t

        j = 0
        For i = 0 To 25
            ' Once the start position plus i passes 25, j becomes 26 and stays there, wrapping the
            ' index. With start "x" (23), i = 3 gives 23 + 3 - 26 = 0.
            If Asc(ComboBox1.Text) - 97 + i > 25 Then j = 26
            If t.Length > i Then
                enc(Asc(ComboBox1.Text) - 97 + i - j) = t.Substring(i, 1)
            Else
                ' mark makes only the first unused letter in this scan fill the slot, and that
                ' letter is flagged so the next slot gets the following one.
                mark = False
                For a = 0 To 25
                    If mark = False And stdchrset(a) = False Then
                        mark = True
                        stdchrset(a) = True
                        enc(Asc(ComboBox1.Text) - 97 + i - j) = Chr(97 + a)
                    End If
                Next
            End If
        Next

        s = ""
        For i = 0 To 25
            s = s & enc(i) & "  "
        Next
        Label23.Text = s
        s = ""

        ' dec is the inverse of enc: if enc maps plain letter i to cipher letter k, dec(k) returns
        ' letter i, which Button14 uses to decrypt.
        For i = 0 To 25
            dec(Asc(enc(i)) - 97) = Chr(97 + i)
        Next
        For i = 0 To 25
            s = s & dec(i) & "  "
        Next
        Label27.Text = s
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the output window if it is visible; otherwise shows it and disables Button1.
        If winout.Visible Then
            winout.Dispose()
        Else
            winout.Show()
            Button1.Enabled = False
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled unless oktoclose is set, and Timer1 is started instead.
        If Not oktoclose Then e.Cancel = True : Timer1.Enabled = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' enc and dec start as the identity mapping, so encrypting before any key is built leaves
        ' the text unchanged.
        For i = 0 To 25
            enc(i) = Chr(i + 97)
            dec(i) = Chr(i + 97)
        Next

        c = 0
        ' Collects each b from 1 to 26 with ggt(26, b) = 1 as multiplier choices. The new items
        ' are appended, then RemoveRange drops all items that came before them, leaving only the c
        ' new ones.
        For b = 1 To 26
            If ggt(26, b) = 1 Then
                c += 1
                DomainUpDown2.Items.Insert(DomainUpDown2.Items.Count, CStr(b))
            End If
        Next
        DomainUpDown2.Items.RemoveRange(0, DomainUpDown2.Items.Count - c)
        DomainUpDown2.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Encrypts tb1 into tb2 letter by letter through enc, indexed by Asc - 97.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        winout.tb1.Text = alphonly(winout.tb1.Text)
        t = winout.tb1.Text
        s = ""
        For i = 0 To t.Length - 1
            s = s & enc(Asc(t.Substring(i, 1)) - 97)
        Next
        winout.tb2.Text = s
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        winout.tb2.Text = alphonly(winout.tb2.Text)
        t = winout.tb2.Text
        s = ""
        For i = 0 To t.Length - 1
            s = s & dec(Asc(t.Substring(i, 1)) - 97)
        Next
        winout.tb1.Text = s
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(inv(3, 26))
    End Sub

    ''' <summary>
    ''' Label34 holds inv of the chosen multiplier with 26; Button16 multiplies by this value to
    ''' reverse the multiplier.
    ''' </summary>
    Private Sub DomainUpDown2_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown2.SelectedItemChanged
        Label34.Text = inv(CLng(DomainUpDown2.Text), 26)
    End Sub

    ''' <summary>
    ''' Affine encryption: each letter x (0 to 25) becomes (m·x + shift) mod 26, where m comes from
    ''' DomainUpDown2 and the shift from TextBox14. For example, m = 3, shift = 5 and "c" (2) give
    ''' 11, which is "l".
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        s = alphonly(winout.tb1.Text)
        winout.tb1.Text = s
        t = ""
        If s <> "" Then
            For i = 0 To s.Length - 1
                t = t & Chr((CLng(DomainUpDown2.Text) * (Asc(s.Substring(i, 1)) - 97) + CLng(TextBox14.Text)) Mod 26 + 97)
            Next
            winout.tb2.Text = t
        End If
    End Sub

    Private Sub TextBox14_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.Leave
        ' Keeps the shift in the range 0 to 25, which Button16 needs so that adding 26 keeps its
        ' value non-negative.
        TextBox14.Text = numonly(TextBox14.Text) Mod 26
    End Sub

    ''' <summary>
    ''' Affine decryption: the shift is removed (adding 26 keeps the value non-negative), then the
    ''' result is multiplied by Label34's inv value and taken mod 26. For example, "l" (11) with
    ''' shift 5 gives (11 − 5 + 26) mod 26 = 6 before the multiplication.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        s = alphonly(winout.tb2.Text)
        winout.tb2.Text = s
        t = ""
        For i = 0 To s.Length - 1
            t = t & Chr((((Asc(s.Substring(i, 1)) - 97 + 26 - CLng(TextBox14.Text)) Mod 26) * CLng(Label34.Text)) Mod 26 + 97)
        Next
        winout.tb1.Text = t
    End Sub
End Class
