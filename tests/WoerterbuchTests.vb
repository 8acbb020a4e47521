''' <summary>
''' Tests the dictionary page on temporary files. Button10 merges two word files and Button12 turns
''' free text into a word list. Both report through a message box whose text holds the line count,
''' and the written file is read after the UI run.
''' </summary>
Public Class WoerterbuchTests
    <Fact>
    Public Sub JoinsTwoFilesWithoutDoublesSorted()
        Dim one = Path.GetTempFileName(), two = Path.GetTempFileName(), target = Path.GetTempFileName()
        File.WriteAllLines(one, {"birne", "apfel", "kiwi"})
        File.WriteAllLines(two, {"apfel", "dattel"})
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.wb)
                   f.TextBox7.Text = one : f.TextBox8.Text = two : f.TextBox9.Text = target
                   f.CheckBox1.Checked = True : f.CheckBox2.Checked = True
                   ' Five input lines give four, because the duplicate "apfel" is removed.
                   Assert.Contains("Gesamtzeilen : 4", UI.Messages(Sub() f.Button10.PerformClick()))
                   f.TextBox7.Text = one & ".fehlt"
                   ' A missing source is named in the report, and the assertion after the UI run
                   ' shows that the target written before is left as it was.
                   Assert.Contains("Quelle 1 : " & one & ".fehlt existiert nicht !", UI.Messages(Sub() f.Button10.PerformClick()))
               End Sub)
        Assert.Equal({"apfel", "birne", "dattel", "kiwi"}, File.ReadAllLines(target))
    End Sub

    <Fact>
    Public Sub NormalisesTextIntoWordList()
        Dim source = Path.GetTempFileName(), target = Path.GetTempFileName()
        File.WriteAllText(source, "Größe, 3x! Haus haus" & vbCrLf & "zu Öl")
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.wb)
                   f.TextBox10.Text = source : f.TextBox11.Text = "3" : f.TextBox12.Text = target
                   f.CheckBox3.Checked = True : f.CheckBox4.Checked = True : f.CheckBox5.Checked = True
                   ' The umlauts become oe and ss before the length check, so "Öl" turns into
                   ' "oel" and reaches three letters. "zu" and "3x" are dropped, and "Haus" and
                   ' "haus" merge.
                   Assert.Contains("Gesamtzeilen : 3", UI.Messages(Sub() f.Button12.PerformClick()))
                   Assert.True(f.TabControl1.Enabled)
                   f.TextBox11.Text = ""
                   Assert.Contains("Mindestlänge", UI.Messages(Sub() f.Button12.PerformClick()))
                   ' The page must be enabled again even after the missing minimum length is
                   ' reported.
                   Assert.True(f.TabControl1.Enabled)
               End Sub)
        Assert.Equal({"groesse", "haus", "oel"}, File.ReadAllLines(target))
    End Sub
End Class
