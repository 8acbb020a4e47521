' Counts letter frequencies in the text of winout.tb2 and writes substitution guesses into the
' statistik form. The click handler passes the text through alphonly and writes the result back.
' It tallies each letter into statcount, turns the counts into percentages in statproz, and ranks
' the seven highest into x1..x7, with their letter indexes in z1..z7. These ranks receive fixed
' guesses in buchstabeneu. When CheckBox7 is checked, it also tallies adjacent letter pairs, keeps
' the ten most frequent in y0..y9, and uses them to place r, c, h and d.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The box shows exactly the text that is counted. Later indexing with Asc(...) - 97 needs
        ' every character of t to be a lowercase letter a..z, which gives statcount indexes 0 to
        ' 25.
        t = alphonly(winout.tb2.Text)
        winout.tb2.Text = t
        ' Counts are cleared before the empty-text exit, so an empty input leaves all 26 tallies
        ' at zero.
        For j = 0 To 25
            statcount(j) = 0
        Next
        If t = "" Then Exit Sub
        ' TabControl1 stays disabled while DoEvents processes input in the loops and is re-enabled
        ' at the end; the empty-text exit above returns before it is ever disabled.
        TabControl1.Enabled = False
        ProgressBar3.Visible = True
        ' Maximum equals the last index i reaches, so a one-letter text gives Maximum 0. The pair
        ' loop later reuses this maximum, and its i values, at most t.Length - 2, stay within it.
        ProgressBar3.Maximum = t.Length - 1
        For i = 0 To t.Length - 1
            ' Asc - 97 maps "a" to 0 and "z" to 25; for "abca" the tallies become a=2, b=1, c=1.
            statcount(Asc(t.Substring(i, 1)) - 97) = statcount(Asc(t.Substring(i, 1)) - 97) + 1
            ProgressBar3.Value = i
            Application.DoEvents()
        Next i
        ' The statistik form is shown before its labels are filled, and Me.BringToFront keeps the
        ' main window on top while the work continues.
        statistik.Show()
        Me.BringToFront()
        ' x1..x7 hold the seven highest percentages, x1 the largest; starting at zero lets any
        ' letter with a positive share enter.
        x1 = 0
        x2 = 0
        x3 = 0
        x4 = 0
        x5 = 0
        x6 = 0
        x7 = 0
        For j = 0 To 25
            ' Percent share plus a jitter below 0.0001; 30 of 200 letters gives about 15.0000x.
            ' The jitter makes equal counts almost surely yield different values, which the
            ' exact-match lookup of z1..z7 below needs to find seven different letters.
            statproz(j) = statcount(j) / t.Length * 100 + Rnd() / 10000
            ' Every letter is reset to ".", so only letters picked below carry a guess.
            statistik.prozent(j).Text = statproz(j)
            statistik.buchstabeneu(j).Text = "."
            ' Insertion into a sorted top-seven list: the first branch that matches is the new
            ' rank, lower ranks shift down by one and the old seventh drops out.
            If statproz(j) > x1 Then
                x7 = x6
                x6 = x5
                x5 = x4
                x4 = x3
                x3 = x2
                x2 = x1
                x1 = statproz(j)
            ElseIf statproz(j) > x2 Then
                x7 = x6
                x6 = x5
                x5 = x4
                x4 = x3
                x3 = x2
                x2 = statproz(j)
            ElseIf statproz(j) > x3 Then
                x7 = x6
                x6 = x5
                x5 = x4
                x4 = x3
                x3 = statproz(j)
            ElseIf statproz(j) > x4 Then
                x7 = x6
                x6 = x5
                x5 = x4
                x4 = statproz(j)
            ElseIf statproz(j) > x5 Then
                x7 = x6
                x6 = x5
                x5 = statproz(j)
            ElseIf statproz(j) > x6 Then
                x7 = x6
                x6 = statproz(j)
            ElseIf statproz(j) > x7 Then
                x7 = statproz(j)
            End If
        Next j
        ' Recovers the letter index of each ranked value by exact match; if two letters shared a
        ' value, the later index wins.
        For j = 0 To 25
            If statproz(j) = x1 Then z1 = j
            If statproz(j) = x2 Then z2 = j
            If statproz(j) = x3 Then z3 = j
            If statproz(j) = x4 Then z4 = j
            If statproz(j) = x5 Then z5 = j
            If statproz(j) = x6 Then z6 = j
            If statproz(j) = x7 Then z7 = j
        Next j
        ' Ranks one to seven receive e, n, i, s, r, a, t, the common frequency order of letters in
        ' German text.
        statistik.buchstabeneu(z1).Text = "e"
        statistik.buchstabeneu(z2).Text = "n"
        statistik.buchstabeneu(z3).Text = "i"
        statistik.buchstabeneu(z4).Text = "s"
        statistik.buchstabeneu(z6).Text = "a"
        statistik.buchstabeneu(z7).Text = "t"
        ' With CheckBox7 checked, rank five keeps "." here and r is placed from the pair
        ' statistics instead.
        If CheckBox7.Checked = False Then statistik.buchstabeneu(z5).Text = "r"
        If CheckBox7.Checked = True And t.Length > 1 Then
            a = 0
            ' The test above ensures two letters. a is the index of the last distinct pair stored.
            ' Only 26 * 26 = 676 distinct pairs exist, so a stays at most 675.
            txtline(0) = t.Substring(0, 2)
            bigrammcount(0) = 1
            b = t.Length
            Me.Refresh()
            ' i stops at b - 2 because a pair starting at the last character would need one beyond
            ' the text. For "eine" the pairs are ei, in and ne.
            For i = 1 To b - 2
                mark = False
                ' Linear search over the stored pairs; mark stays False for a new pair, which is
                ' then appended at a + 1 with count 1.
                For j = 0 To a
                    If txtline(j) = t.Substring(i, 2) Then
                        mark = True
                        bigrammcount(j) = bigrammcount(j) + 1
                    End If
                Next j
                If mark = False Then
                    a = a + 1
                    txtline(a) = t.Substring(i, 2)
                    bigrammcount(a) = 1
                End If
                ProgressBar3.Value = i
                Application.DoEvents()
            Next i
            x0 = 0
            x1 = 0
            x2 = 0
            x3 = 0
            x4 = 0
            x5 = 0
            x6 = 0
            x7 = 0
            x8 = 0
            x9 = 0
            y0 = ""
            y1 = ""
            y2 = ""
            y3 = ""
            y4 = ""
            y5 = ""
            y6 = ""
            y7 = ""
            y8 = ""
            y9 = ""
            ' The progress bar now tracks the pair list, which has a + 1 entries.
            ProgressBar3.Maximum = a
            For j = 0 To a
                ProgressBar3.Value = j
                Application.DoEvents()
                ' Keeps the top ten pairs, with x0 the highest count and its pair in y0. Only
                ' a strictly larger count moves a pair up, so among ties the pair seen first
                ' stays ahead. Slots stay empty strings when there are fewer than ten distinct
                ' pairs, and the checks below skip them.
                If bigrammcount(j) > x0 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = x4
                    x4 = x3
                    x3 = x2
                    x2 = x1
                    x1 = x0
                    x0 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = y4
                    y4 = y3
                    y3 = y2
                    y2 = y1
                    y1 = y0
                    y0 = txtline(j)
                ElseIf bigrammcount(j) > x1 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = x4
                    x4 = x3
                    x3 = x2
                    x2 = x1
                    x1 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = y4
                    y4 = y3
                    y3 = y2
                    y2 = y1
                    y1 = txtline(j)
                ElseIf bigrammcount(j) > x2 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = x4
                    x4 = x3
                    x3 = x2
                    x2 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = y4
                    y4 = y3
                    y3 = y2
                    y2 = txtline(j)
                ElseIf bigrammcount(j) > x3 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = x4
                    x4 = x3
                    x3 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = y4
                    y4 = y3
                    y3 = txtline(j)
                ElseIf bigrammcount(j) > x4 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = x4
                    x4 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = y4
                    y4 = txtline(j)
                ElseIf bigrammcount(j) > x5 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = x5
                    x5 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = y5
                    y5 = txtline(j)
                ElseIf bigrammcount(j) > x6 Then
                    x9 = x8
                    x8 = x7
                    x7 = x6
                    x6 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = y6
                    y6 = txtline(j)
                ElseIf bigrammcount(j) > x7 Then
                    x9 = x8
                    x8 = x7
                    x7 = bigrammcount(j)
                    y9 = y8
                    y8 = y7
                    y7 = txtline(j)
                ElseIf bigrammcount(j) > x8 Then
                    x9 = x8
                    x8 = bigrammcount(j)
                    y9 = y8
                    y8 = txtline(j)
                ElseIf bigrammcount(j) > x9 Then
                    x9 = bigrammcount(j)
                    y9 = txtline(j)
                End If
            Next j

            ' The pair rules run only when the most frequent pair starts with the rank-one letter,
            ' guessed e. y0 is never empty here, because at least one pair was counted with a
            ' count above zero.
            If y0.Substring(0, 1) = Chr(z1 + 97) Then
                ' If the top pair is rank one followed by rank two, guessed "en", r comes from the
                ' second letter of the first of y1..y4 that also starts with rank one. Otherwise
                ' the second letter of y0 becomes r.
                If y0.Substring(1, 1) = Chr(z2 + 97) Then
                    If y1 <> "" AndAlso y1.Substring(0, 1) = Chr(z1 + 97) Then
                        statistik.buchstabeneu(Asc(y1.Substring(1, 1)) - 97).Text = "r"
                    ElseIf y2 <> "" AndAlso y2.Substring(0, 1) = Chr(z1 + 97) Then
                        statistik.buchstabeneu(Asc(y2.Substring(1, 1)) - 97).Text = "r"
                    ElseIf y3 <> "" AndAlso y3.Substring(0, 1) = Chr(z1 + 97) Then
                        statistik.buchstabeneu(Asc(y3.Substring(1, 1)) - 97).Text = "r"
                    ElseIf y4 <> "" AndAlso y4.Substring(0, 1) = Chr(z1 + 97) Then
                        statistik.buchstabeneu(Asc(y4.Substring(1, 1)) - 97).Text = "r"
                    End If
                Else
                    statistik.buchstabeneu(Asc(y0.Substring(1, 1)) - 97).Text = "r"
                End If
                ' The first of y1..y5 whose second letter is outside the seven ranked letters is
                ' guessed as "ch": first letter c, second h. The empty check before each Substring
                ' skips slots left unfilled.
                If y1 <> "" AndAlso (y1.Substring(1, 1) <> Chr(z1 + 97) And y1.Substring(1, 1) <> Chr(z2 + 97) And y1.Substring(1, 1) <> Chr(z3 + 97) And y1.Substring(1, 1) <> Chr(z4 + 97) And y1.Substring(1, 1) <> Chr(z5 + 97) And y1.Substring(1, 1) <> Chr(z6 + 97) And y1.Substring(1, 1) <> Chr(z7 + 97)) Then
                    statistik.buchstabeneu(Asc(y1.Substring(0, 1)) - 97).Text = "c"
                    statistik.buchstabeneu(Asc(y1.Substring(1, 1)) - 97).Text = "h"
                ElseIf y2 <> "" AndAlso (y2.Substring(1, 1) <> Chr(z1 + 97) And y2.Substring(1, 1) <> Chr(z2 + 97) And y2.Substring(1, 1) <> Chr(z3 + 97) And y2.Substring(1, 1) <> Chr(z4 + 97) And y2.Substring(1, 1) <> Chr(z5 + 97) And y2.Substring(1, 1) <> Chr(z6 + 97) And y2.Substring(1, 1) <> Chr(z7 + 97)) Then
                    statistik.buchstabeneu(Asc(y2.Substring(0, 1)) - 97).Text = "c"
                    statistik.buchstabeneu(Asc(y2.Substring(1, 1)) - 97).Text = "h"
                ElseIf y3 <> "" AndAlso (y3.Substring(1, 1) <> Chr(z1 + 97) And y3.Substring(1, 1) <> Chr(z2 + 97) And y3.Substring(1, 1) <> Chr(z3 + 97) And y3.Substring(1, 1) <> Chr(z4 + 97) And y3.Substring(1, 1) <> Chr(z5 + 97) And y3.Substring(1, 1) <> Chr(z6 + 97) And y3.Substring(1, 1) <> Chr(z7 + 97)) Then
                    statistik.buchstabeneu(Asc(y3.Substring(0, 1)) - 97).Text = "c"
                    statistik.buchstabeneu(Asc(y3.Substring(1, 1)) - 97).Text = "h"
                ElseIf y4 <> "" AndAlso (y4.Substring(1, 1) <> Chr(z1 + 97) And y4.Substring(1, 1) <> Chr(z2 + 97) And y4.Substring(1, 1) <> Chr(z3 + 97) And y4.Substring(1, 1) <> Chr(z4 + 97) And y4.Substring(1, 1) <> Chr(z5 + 97) And y4.Substring(1, 1) <> Chr(z6 + 97) And y4.Substring(1, 1) <> Chr(z7 + 97)) Then
                    statistik.buchstabeneu(Asc(y4.Substring(0, 1)) - 97).Text = "c"
                    statistik.buchstabeneu(Asc(y4.Substring(1, 1)) - 97).Text = "h"
                ElseIf y5 <> "" AndAlso (y5.Substring(1, 1) <> Chr(z1 + 97) And y5.Substring(1, 1) <> Chr(z2 + 97) And y5.Substring(1, 1) <> Chr(z3 + 97) And y5.Substring(1, 1) <> Chr(z4 + 97) And y5.Substring(1, 1) <> Chr(z5 + 97) And y5.Substring(1, 1) <> Chr(z6 + 97) And y5.Substring(1, 1) <> Chr(z7 + 97)) Then
                    statistik.buchstabeneu(Asc(y5.Substring(0, 1)) - 97).Text = "c"
                    statistik.buchstabeneu(Asc(y5.Substring(1, 1)) - 97).Text = "h"
                End If
                ' The first of y1..y9 that starts with the rank-two letter, guessed n, has its
                ' second letter guessed as d, as in "nd". A later assignment to the same letter
                ' replaces an earlier guess.
                If y1 <> "" AndAlso y1.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y1.Substring(1, 1)) - 97).Text = "d"
                ElseIf y2 <> "" AndAlso y2.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y2.Substring(1, 1)) - 97).Text = "d"
                ElseIf y3 <> "" AndAlso y3.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y3.Substring(1, 1)) - 97).Text = "d"
                ElseIf y4 <> "" AndAlso y4.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y4.Substring(1, 1)) - 97).Text = "d"
                ElseIf y5 <> "" AndAlso y5.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y5.Substring(1, 1)) - 97).Text = "d"
                ElseIf y6 <> "" AndAlso y6.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y6.Substring(1, 1)) - 97).Text = "d"
                ElseIf y7 <> "" AndAlso y7.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y7.Substring(1, 1)) - 97).Text = "d"
                ElseIf y8 <> "" AndAlso y8.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y8.Substring(1, 1)) - 97).Text = "d"
                ElseIf y9 <> "" AndAlso y9.Substring(0, 1) = Chr(z2 + 97) Then
                    statistik.buchstabeneu(Asc(y9.Substring(1, 1)) - 97).Text = "d"
                End If
            End If
        Else
        End If
        ' Runs on both the single-letter and pair paths: the form with the final guesses comes to
        ' the front, the progress bar is hidden and TabControl1 is enabled again.
        statistik.BringToFront()
        ProgressBar3.Visible = False
        TabControl1.Enabled = True
    End Sub

End Class
