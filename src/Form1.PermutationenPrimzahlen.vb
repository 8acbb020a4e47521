' Generates every ordering of a string's characters with three recursive procedures and checks a
' number for primality. Each procedure moves one character at a time from s onto the prefix p, and
' acts on shared form fields once only one character is left. perm lists orderings that match a
' line in txtline, perm2 reports orderings that equal a later line as anagrams of the word at
' startline, and perm3 stores each ordering into txtline. zeile is a form field: perm and perm2
' overwrite it as their loop counter, while perm3 expects the caller to set it beforehand.
' Button5_Click tests a decimal input for primality through funktionen1 helpers that work on
' binary strings, and can optionally write out its factors.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub perm(ByVal p As String, ByVal s As String)
        If s.Length = 1 Then
            Me.Label52.Text = p & s
            For Me.zeile = 1 To Me.anzahl
                If p & s = Me.txtline(Me.zeile) Then
                    Me.mark = False
                    ' Searches the existing text of TextBox20 for this ordering, so that a repeat
                    ' produced by duplicate letters is not appended a second time.
                    For Me.schleif = 0 To Me.TextBox20.Text.Length - 1 - (p & s).Length
                        If p & s = Me.TextBox20.Text.Substring(Me.schleif, (p & s).Length) Then Me.mark = True
                    Next
                    If Me.mark = False Then
                        Me.TextBox20.Text = Me.TextBox20.Text & p & s & "   "
                    End If
                End If
            Next
            Application.DoEvents()
        Else
            ' Each character in turn becomes the next prefix character, and the rest is recursed
            ' on; for perm("", "abc"), i=2 calls perm("b", "ac").
            For i As Integer = 1 To s.Length
                perm(p & s.Substring(i - 1, 1), s.Substring(0, i - 1) & s.Substring(i, s.Length - i))
            Next
        End If
    End Sub
    Private Sub perm2(ByVal p As String, ByVal s As String)
        If s.Length = 1 Then
            Me.Label3.Text = p & s
            For Me.zeile = Me.startline To Me.anzahl
                ' The second condition skips the start word itself, so it is never reported as its
                ' own anagram.
                If p & s = Me.txtline(Me.zeile) And Me.txtline(Me.zeile) <> Me.txtline(Me.startline) Then
                    Me.DataGridView1.Rows.Insert(0, p & s & "   ist ein Anagramm zu   " & Me.txtline(Me.startline))
                End If
            Next
            Application.DoEvents()
        Else
            For i As Integer = 1 To s.Length
                perm2(p & s.Substring(i - 1, 1), s.Substring(0, i - 1) & s.Substring(i, s.Length - i))
            Next
        End If
    End Sub
    Private Sub perm3(ByVal p As String, ByVal s As String)
        If s.Length = 1 Then
            ' Increments before storing, so orderings fill the slots after the caller's starting
            ' value of zeile.
            Me.zeile += 1
            Me.txtline(Me.zeile) = p & s
            Me.Label64.Text = "Zu berechnende Anagramme : " & Me.startline - Me.zeile
            Application.DoEvents()
        Else
            For i As Integer = 1 To s.Length
                perm3(p & s.Substring(i - 1, 1), s.Substring(0, i - 1) & s.Substring(i, s.Length - i))
            Next
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.TextBox4.Text = funktionen1.dezimalonly(Me.TextBox4.Text)
        Me.TextBox13.Text = ""
        Me.Label7.Text = ""
        Me.mark = False
        Application.DoEvents()
        dualzahl = funktionen1.bigdual(Me.TextBox4.Text)
        teiler = funktionen1.isdualprime(dualzahl)
        ' isdualprime signals zero with "00", one with "01" and a prime with "0"; any other result
        ' is a divisor, used here as a binary string.
        If teiler = "00" Then
            Me.Label7.Text = "0 ist keine Primzahl. "
            Me.Label7.ForeColor = Color.Red
        ElseIf teiler = "01" Then
            Me.Label7.Text = "1 ist keine Primzahl. "
            Me.Label7.ForeColor = Color.Red
        ElseIf teiler = "0" Then
            Me.Label7.Text = Me.TextBox4.Text & " ist eine Primzahl."
            Me.Label7.ForeColor = Color.DarkGreen
        Else
            Me.Label7.Text = Me.TextBox4.Text & " ist keine Primzahl. "
            Me.Label7.ForeColor = Color.Red
            Application.DoEvents()
            If Me.CheckBox14.Checked = True Then
                dualzahl = funktionen1.dualdiv(dualzahl, teiler)
                ' The tabs are disabled because DoEvents inside the loop would otherwise let other
                ' controls run during the factorisation.
                Me.TabControl1.Enabled = False
                Me.TextBox13.Text = "= "
                ' Each pass writes the current divisor, then tests the remaining quotient; the
                ' loop stops once that quotient is prime.
                Do
                    Me.TextBox13.Text = Me.TextBox13.Text & funktionen1.bigdez(teiler)
                    If dualzahl <> "1" Then Me.TextBox13.Text = Me.TextBox13.Text & " * "
                    Application.DoEvents()
                    teiler = funktionen1.isdualprime(dualzahl)
                    If teiler = "0" Then
                        mark = True
                    Else
                        dualzahl = funktionen1.dualdiv(dualzahl, teiler)
                    End If
                Loop Until mark = True
                ' The last prime quotient is still unwritten when the loop ends, so it is added
                ' here unless the quotient is 1.
                If dualzahl <> "1" Then Me.TextBox13.Text = Me.TextBox13.Text & funktionen1.bigdez(dualzahl)
                Me.TabControl1.Enabled = True
            End If
        End If
    End Sub
End Class
