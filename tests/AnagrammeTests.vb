''' <summary>
''' Tests the anagram creator behind Button36. The word "Ab-c" must produce all six arrangements in
''' the target file in sorted order, and the countdown label must end at 0. A word that is too short
''' or an empty target must leave that file as it was.
''' </summary>
Public Class AnagrammeTests
    <Fact>
    Public Sub CreatorWritesEveryArrangementAndCountsDown()
        Dim target = Path.GetTempFileName()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Anagramme)
                   f.TextBox24.Text = target
                   ' The expected lines show the hyphen dropped and the letters lower-cased, so
                   ' three letters give 3! = 6 lines.
                   f.TextBox26.Text = "Ab-c"
                   f.Button36.PerformClick()
                   Assert.Equal("Zu berechnende Anagramme : 0", f.Label64.Text)
                   Assert.True(f.TabControl1.Enabled)
               End Sub)
        Assert.Equal({"abc", "acb", "bac", "bca", "cab", "cba"}, File.ReadAllLines(target))
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Anagramme)
                   f.TextBox26.Text = "a"
                   Assert.Contains("Die Wortlänge sollte mindestens '2' betragen", UI.Messages(Sub() f.Button36.PerformClick()))
                   f.TextBox24.Text = ""
                   f.TextBox26.Text = "ab"
                   Assert.Contains("Noch kein Ziel angegeben", UI.Messages(Sub() f.Button36.PerformClick()))
                   Assert.True(f.TabControl1.Enabled)
               End Sub)
        ' Both rejected clicks stop before the delete, so the file still has six lines.
        Assert.Equal(6, File.ReadAllLines(target).Length)
    End Sub
End Class
