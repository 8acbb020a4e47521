' Converts text to and from Morse code in two text boxes of the winout form, plays the Morse
' string as sounds, keeps winout placed beside this form, and writes the permutations of a word to
' a file. Encoding reads tb1 and writes dot-dash groups to tb2, while decoding reads tb2 back into
' tb1 and rewrites tb2. The handlers share form-level fields (s, t, i, j, u1, txtline, zeile,
' morseoff), and txtline serves both as a token list when decoding and as the line store that
' perm3 fills for the anagram file. Playback disables the other controls so these shared fields
' are not changed while it runs.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each recognized character becomes its dot-dash group plus a trailing space, and anything
    ''' else (spaces, punctuation, other letters) is dropped with no output, so "Ach 1" gives ".-
    ''' ---- .---- ".
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        s = winout.tb1.Text
        t = ""
        If s = "" Then
            'do nothing
        Else
            ' Lowercasing lets uppercase input, including Ä, Ö and Ü, match the lower-case cases
            ' below.
            s = s.ToLower
            i = 0
            While i <= s.Length - 1
                u1 = s.Substring(i, 1)

                Select Case u1
                    Case "a" : t += ".- " : i += 1
                    Case "ä" : t += ".-.- " : i += 1
                    Case "b" : t += "-... " : i += 1
                    ' A "c" followed by "h" is encoded as the pair "----" and skips both
                    ' characters; the length check keeps Substring from reading past the end when
                    ' "c" is last.
                    Case "c" : If i < s.Length - 1 Then
                            If s.Substring(i + 1, 1) = "h" Then
                                t += "---- " : i += 2
                            Else
                                t += "-.-. " : i += 1
                            End If
                        Else
                            t += "-.-. " : i += 1
                        End If
                    Case "d" : t += "-.. " : i += 1
                    Case "e" : t += ". " : i += 1
                    Case "f" : t += "..-. " : i += 1
                    Case "g" : t += "--. " : i += 1
                    Case "h" : t += ".... " : i += 1
                    Case "i" : t += ".. " : i += 1
                    Case "j" : t += ".--- " : i += 1
                    Case "k" : t += "-.- " : i += 1
                    Case "l" : t += ".-.. " : i += 1
                    Case "m" : t += "-- " : i += 1
                    Case "n" : t += "-. " : i += 1
                    Case "o" : t += "--- " : i += 1
                    Case "ö" : t += "---. " : i += 1
                    Case "p" : t += ".--. " : i += 1
                    Case "q" : t += "--.- " : i += 1
                    Case "r" : t += ".-. " : i += 1
                    Case "s" : t += "... " : i += 1
                    Case "t" : t += "- " : i += 1
                    Case "u" : t += "..- " : i += 1
                    Case "ü" : t += "..-- " : i += 1
                    Case "v" : t += "...- " : i += 1
                    Case "w" : t += ".-- " : i += 1
                    Case "x" : t += "-..- " : i += 1
                    Case "y" : t += "-.-- " : i += 1
                    Case "z" : t += "--.. " : i += 1
                    Case "1" : t += ".---- " : i += 1
                    Case "2" : t += "..--- " : i += 1
                    Case "3" : t += "...-- " : i += 1
                    Case "4" : t += "....- " : i += 1
                    Case "5" : t += "..... " : i += 1
                    Case "6" : t += "-.... " : i += 1
                    Case "7" : t += "--... " : i += 1
                    Case "8" : t += "---.. " : i += 1
                    Case "9" : t += "----. " : i += 1
                    Case "0" : t += "----- " : i += 1
                    Case "@" : t += ".--.-. " : i += 1
                    ' Unmatched characters still advance i, so the loop always ends.
                    Case Else : i += 1
                End Select
            End While
            winout.tb2.Text = t
        End If
    End Sub


    ''' <summary>
    ''' Decoding first splits tb2 into txtline(1..j): each run of non-space characters becomes one
    ''' entry, and the space ending a run adds a "#" entry, while further spaces are skipped because
    ''' mark is False; "-- .- " gives "--", "#", ".-", "#" with j = 4.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        t = winout.tb2.Text
        If t = "" Then
            'do nothing
        Else
            i = 0 : j = 0 : s = "" : mark = False
            While i < t.Length
                If mark = False Then
                    If t.Substring(i, 1) <> " " Then
                        mark = True
                        j += 1
                        txtline(j) = t.Substring(i, 1)
                    End If
                Else
                    If t.Substring(i, 1) <> " " Then
                        txtline(j) = txtline(j) & t.Substring(i, 1)
                    Else
                        j += 1
                        txtline(j) = "#"
                        mark = False
                    End If
                End If
                i += 1
            End While
            ' The second pass rebuilds t from known groups and turns each "#" into one space, so
            ' unknown groups disappear from both boxes but their "#" still adds a space; the
            ' example above yields s = "ma" and t = "-- .- ".
            t = ""
            For i = 1 To j
                Select Case txtline(i)
                    Case ".-" : t = t & txtline(i) : s = s & "a"
                    Case ".-.-" : t = t & txtline(i) : s = s & "ä"
                    Case "-..." : t = t & txtline(i) : s = s & "b"
                    Case "-.-." : t = t & txtline(i) : s = s & "c"
                    Case "-.." : t = t & txtline(i) : s = s & "d"
                    Case "." : t = t & txtline(i) : s = s & "e"
                    Case "..-." : t = t & txtline(i) : s = s & "f"
                    Case "--." : t = t & txtline(i) : s = s & "g"
                    Case "...." : t = t & txtline(i) : s = s & "h"
                    Case ".." : t = t & txtline(i) : s = s & "i"
                    Case ".---" : t = t & txtline(i) : s = s & "j"
                    Case "-.-" : t = t & txtline(i) : s = s & "k"
                    Case ".-.." : t = t & txtline(i) : s = s & "l"
                    Case "--" : t = t & txtline(i) : s = s & "m"
                    Case "-." : t = t & txtline(i) : s = s & "n"
                    Case "---" : t = t & txtline(i) : s = s & "o"
                    Case "---." : t = t & txtline(i) : s = s & "ö"
                    Case ".--." : t = t & txtline(i) : s = s & "p"
                    Case "--.-" : t = t & txtline(i) : s = s & "q"
                    Case ".-." : t = t & txtline(i) : s = s & "r"
                    Case "..." : t = t & txtline(i) : s = s & "s"
                    Case "-" : t = t & txtline(i) : s = s & "t"
                    Case "..-" : t = t & txtline(i) : s = s & "u"
                    Case "..--" : t = t & txtline(i) : s = s & "ü"
                    Case "...-" : t = t & txtline(i) : s = s & "v"
                    Case ".--" : t = t & txtline(i) : s = s & "w"
                    Case "-..-" : t = t & txtline(i) : s = s & "x"
                    Case "-.--" : t = t & txtline(i) : s = s & "y"
                    Case "--.." : t = t & txtline(i) : s = s & "z"
                    ' "----" decodes to the two letters "ch", mirroring the encoder's pairing.
                    Case "----" : t = t & txtline(i) : s = s & "ch"
                    Case ".----" : t = t & txtline(i) : s = s & "1"
                    Case "..---" : t = t & txtline(i) : s = s & "2"
                    Case "...--" : t = t & txtline(i) : s = s & "3"
                    Case "....-" : t = t & txtline(i) : s = s & "4"
                    Case "....." : t = t & txtline(i) : s = s & "5"
                    Case "-...." : t = t & txtline(i) : s = s & "6"
                    Case "--..." : t = t & txtline(i) : s = s & "7"
                    Case "---.." : t = t & txtline(i) : s = s & "8"
                    Case "----." : t = t & txtline(i) : s = s & "9"
                    Case "-----" : t = t & txtline(i) : s = s & "0"
                    Case ".--.-." : t = t & txtline(i) : s = s & "@"
                    ' "#" adds only to t, so tb1 receives the letters with no separators between
                    ' them.
                    Case "#" : t = t & " "
                End Select
            Next
            winout.tb1.Text = s
            winout.tb2.Text = t
        End If
    End Sub

    ''' <summary>
    ''' Both sounds play synchronously, so each symbol starts only after the previous one has
    ''' finished, which gives the sequence its timing.
    ''' </summary>
    Sub beepshort()
        My.Computer.Audio.Play(My.Resources.beepshort, AudioPlayMode.WaitToComplete)
    End Sub

    Sub beeplong()
        My.Computer.Audio.Play(My.Resources.beeplong, AudioPlayMode.WaitToComplete)
    End Sub

    ''' <summary>
    ''' Encode, decode and the tab control are disabled because they use the same shared fields as
    ''' this loop; morseoff is reset before playback, and DoEvents lets the disabled state repaint
    ''' before the blocking sounds begin.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        t = winout.tb2.Text
        Button34.Enabled = False : Button32.Enabled = False : Button33.Enabled = False : TabControl1.Enabled = False
        winout.Button4.Visible = True
        morseoff = False
        Application.DoEvents()
        If t = "" Then
            'wenn Textfeld leer.. nichts
        Else
            ' Only dots, dashes and spaces are kept, and the filtered string is written back so
            ' tb2 shows exactly what will be played.
            s = ""
            For i = 0 To t.Length - 1
                u1 = t.Substring(i, 1)
                If u1 = "-" Or u1 = "." Or u1 = " " Then s = s & u1
            Next
            winout.tb2.Text = s
            ' Dots and dashes block without calling DoEvents, so morseoff is only checked during
            ' space pauses and a stop takes effect at the next space.
            For i = 0 To s.Length - 1
                If s.Substring(i, 1) = "." Then
                    beepshort()
                ElseIf s.Substring(i, 1) = "-" Then
                    beeplong()
                ElseIf s.Substring(i, 1) = " " Then
                    ' Each space pauses 0.5 s, timed with DateAndTime.Timer (seconds since
                    ' midnight, so a pause ends early when it wraps to 0 at midnight). DoEvents
                    ' keeps the form responding to input meanwhile.
                    x1 = DateAndTime.Timer : x2 = x1 + 0.5
                    While DateAndTime.Timer < x2 And DateAndTime.Timer >= x1
                        ' GoTo leaves both loops at once and goes straight to re-enabling the
                        ' controls.
                        If morseoff Then GoTo exitloop
                        Application.DoEvents()
                    End While
                End If
            Next
        End If
' This point is reached on normal completion, on empty text and after a stop.
exitloop:
        Button34.Enabled = True : Button32.Enabled = True : Button33.Enabled = True : TabControl1.Enabled = True
        winout.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps winout 744 pixels to the right of this form's left edge at the same top; Manual start
    ''' position makes winout honor Location when it is shown.
    ''' </summary>
    Private Sub Form1_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        winout.StartPosition = FormStartPosition.Manual
        winout.Location = New Point(Me.Location.X + 744, Me.Location.Y)
    End Sub

    ''' <summary>
    ''' The word is cleaned with funktionen1.alphonly and must name a target file and be at least 2
    ''' characters long; a is set to the factorial of its length, perm3 is run, and the lines it
    ''' leaves in txtline are written to the file.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        TextBox26.Text = funktionen1.alphonly(TextBox26.Text)
        t = TextBox26.Text
        If TextBox24.Text = "" Then MsgBox("Noch kein Ziel angegeben !") : Exit Sub
        ' The target file is deleted only when the word is long enough to be written.
        If t.Length >= 2 And File.Exists(TextBox24.Text) = True Then File.Delete(TextBox24.Text)
        If t.Length < 2 Then
            MsgBox("Die Wortlänge sollte mindestens '2' betragen")
        Else

            ' Capping at 10 characters limits the factorial to 3,628,800.
            If t.Length > 10 Then t = t.Substring(0, 10)
            TextBox26.Text = t
            a = 1
            ' Multiplies 1 through the length, so "abcd" gives 1*2*3*4 = 24.
            For i = 1 To t.Length
                a *= i
            Next
            ' perm3 counts its lines in zeile and shows startline - zeile, so zeile starts at 0
            ' and startline at a; afterwards the file receives txtline(1) through txtline(zeile).
            TabControl1.Enabled = False : zeile = 0 : startline = a
            perm3("", TextBox26.Text)
            ' StreamWriter with a path creates or overwrites the file, and Using disposes it even
            ' if a write throws.
            Using writer As StreamWriter = New StreamWriter(TextBox24.Text)
                For i = 1 To zeile
                    writer.WriteLine(txtline(i))
                Next
                writer.Close()
            End Using
            TabControl1.Enabled = True
        End If
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' The dialog only picks a path; the file itself is created later by Button36.
        With sfd
            ' Clearing FileName keeps an earlier choice from being offered again.
            .FileName = ""
            .Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBox24.Text = .FileName
            End If
        End With
    End Sub

End Class
