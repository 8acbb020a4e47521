''' <summary>
''' Tests the anagram search of Form1. Each test opens the Anagramme tab, writes a small word list
''' to a temporary file, fills the fields and clicks a button. Button26 matches the letters in
''' TextBox18 against the list named in TextBox19, and Button31 pairs the words of the list in
''' TextBox23 with each other. Both buttons report a list file that does not exist.
''' </summary>
Public Class AnagrammSucheTests
    ''' <summary>
    ''' Writes the words one per line, duplicates kept, to one fixed temp file and returns its path,
    ''' so each call overwrites the previous list.
    ''' </summary>
    Private Function Dictionary(ByVal ParamArray words As String()) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "evvitro2-anagramme.txt")
        File.WriteAllLines(path, words)
        Return path
    End Function

    <Fact>
    Public Sub SearchCollectsEachDictionaryWordOnce()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Anagramme)
                   ' "otto" is in the list twice and "tot" has too few letters; the expected
                   ' result lists each match once and leaves out both "rose" and "tot".
                   f.TextBox19.Text = Dictionary("otto", "rose", "toto", "tot", "otto")
                   f.TextBox20.Text = "alt"
                   f.TextBox18.Text = "Toot"
                   f.Button26.PerformClick()
                   ' "Toot" is searched in lower case; it has repeated letters, so each hit is met four times.
                   Assert.Equal("toto   otto   ", f.TextBox20.Text)
                   Assert.Equal("toot", f.Label52.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AutomaticSearchListsPairsOfAllOrOneWordLength()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Anagramme)
                   f.TextBox23.Text = Dictionary("rose", "ore", "eros", "roe", "sore")
                   f.RadioButton1.Checked = True
                   f.Button31.PerformClick()
                   Dim rows = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
                   ' Each pair appears once, with the word that comes later in the list named
                   ' first; three- and four-letter words are never paired.
                   Assert.Equal({"sore   ist ein Anagramm zu   eros", "roe   ist ein Anagramm zu   ore",
                                 "eros   ist ein Anagramm zu   rose", "sore   ist ein Anagramm zu   rose"}, rows)
                   Assert.Equal(5, f.ProgressBar6.Value)
                   Assert.True(f.TabControl1.Enabled)
                   f.RadioButton2.Checked = True
                   ' With RadioButton2 only the length in TextBox25 is searched, so just the
                   ' three-letter pair remains and the earlier rows are gone.
                   f.TextBox25.Text = "3"
                   f.Button31.PerformClick()
                   Assert.Equal(1, f.DataGridView1.Rows.Count)
                   Assert.Equal("roe   ist ein Anagramm zu   ore", f.DataGridView1.Rows(0).Cells(0).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingDictionaryOrLettersAreReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Anagramme)
                   f.TextBox19.Text = "/keine/datei.txt"
                   f.TextBox18.Text = "rose"
                   Assert.Contains("existiert nicht", UI.Messages(Sub() f.Button26.PerformClick()))
                   f.TextBox23.Text = "/keine/datei.txt"
                   Assert.Contains("existiert nicht", UI.Messages(Sub() f.Button31.PerformClick()))
                   f.TextBox19.Text = Dictionary("rose")
                   f.TextBox18.Text = ""
                   ' The list file now exists, so this message can only come from the empty letter
                   ' field.
                   Assert.Contains("Zeichenfolge", UI.Messages(Sub() f.Button26.PerformClick()))
               End Sub)
    End Sub
End Class
