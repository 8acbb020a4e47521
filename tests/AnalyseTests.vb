''' <summary>
''' Tests the letter-frequency analysis that Button15 runs on tb2 of the output window. tb2 must be
''' rewritten in lower case without spaces. The statistik window must then show percentages and
''' suggested letters. Runs on very short or letter-free text must end with ProgressBar3 hidden and
''' the tab control enabled again.
''' </summary>
Public Class AnalyseTests
    Const Geheim As String = "Qmx Oghqx gkx Rmxgnxaqfmppmkhjqmx kglyt gkx Fmpnqx hkyrxmx tgx Fxgkgk Ofnm mhk fgx fhqmx Aqmhk"

    <Fact>
    Public Sub LetterCountOpensStatistikWithSuggestions()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.analyse)
                   UI.Forms.winout.tb2.Text = Geheim
                   f.CheckBox7.Checked = False
                   f.Button15.PerformClick()
                   Dim st = UI.Forms.statistik
                   Assert.True(st.Visible)
                   Assert.True(f.Button18.Enabled)
                   Assert.Equal(Geheim.ToLower().Replace(" ", ""), UI.Forms.winout.tb2.Text)
                   ' prozent and buchstabeneu are indexed by letter code minus 97, so Asc("x") -
                   ' 97 = 23. x occurs 14 times among the 80 letters of Geheim, which is 17.5 %.
                   Assert.StartsWith("17.5", st.prozent(Asc("x") - 97).Text)
                   Assert.Equal("e", st.buchstabeneu(Asc("x") - 97).Text)
                   Assert.Equal("n", st.buchstabeneu(Asc("m") - 97).Text)
                   Assert.Equal("r", st.buchstabeneu(Asc("q") - 97).Text)
                   ' z does not occur in Geheim, and its entry shows ".".
                   Assert.Equal(".", st.buchstabeneu(Asc("z") - 97).Text)
                   ' A second run with CheckBox7 ticked must keep the same suggestion for x.
                   f.CheckBox7.Checked = True
                   f.Button15.PerformClick()
                   Assert.Equal("e", st.buchstabeneu(Asc("x") - 97).Text)
                   Assert.True(f.TabControl1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub PairAnalysisOfShortTextsEnds()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.analyse)
                   f.CheckBox7.Checked = True
                   ' With CheckBox7 ticked, a single letter and a three-letter text are the short
                   ' cases that must still finish cleanly.
                   For Each kurz In {"a", "aab"}
                       UI.Forms.winout.tb2.Text = kurz
                       f.Button15.PerformClick()
                       Assert.False(f.ProgressBar3.Visible)
                       Assert.True(f.TabControl1.Enabled)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyTextIsNotCounted()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.analyse)
                   ' Digits, the space and "!" are all removed, so tb2 ends empty.
                   UI.Forms.winout.tb2.Text = "123 !"
                   f.Button15.PerformClick()
                   Assert.Equal("", UI.Forms.winout.tb2.Text)
                   Assert.False(f.ProgressBar3.Visible)
                   Assert.True(f.TabControl1.Enabled)
               End Sub)
    End Sub
End Class
