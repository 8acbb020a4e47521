''' <summary>
''' Tests the Vigenère, autokey and analysis buttons on the shared forms. Input always enters
''' through winout.tb1 or tb2. Analysis results, such as the block size, key and letter map, are
''' read back from Form1 fields or the statistik window and then fed to the next button.
''' </summary>
Public Class PolyalphabetischTests
    Private Const German As String = "Der alte Fischer sitzt jeden Morgen am Ufer des Sees und wartet geduldig auf einen Fang. " &
        "Wenn der Nebel ueber dem Wasser liegt, denkt er an seine Kinder in der Stadt. " &
        "Seine Tochter schreibt ihm jede Woche einen langen Brief, und seine Enkel schicken ihm bunte Bilder. " &
        "Am Abend geht er nach Hause, setzt sich an den Tisch und liest die Briefe wieder und wieder. " &
        "Er denkt an die Zeit, in der die Kinder noch klein waren und mit ihm am See spielten. " &
        "Die Fische sind in diesem Jahr selten, aber der alte Mann ist dennoch zufrieden, denn er liebt den See, " &
        "den Wind und die Stille des fruehen Morgens."

    <Fact>
    Public Sub VigenereEncryptsWithCodeWordAndDecryptsBack()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.poly)
                   UI.Forms.winout.tb1.Text = "Hallo Welt"
                   f.TextBox15.Text = "Kryptos"
                   f.Button19.PerformClick()
                   ' h+k = 7+10 = r and l+y = 11+24 = 35 mod 26 = j. Case and the space are
                   ' dropped, and the key repeats over the nine letters.
                   Assert.Equal("rrjahkwvk", UI.Forms.winout.tb2.Text)
                   ' Label36 shows the length of the code word.
                   Assert.Equal("7", f.Label36.Text)
                   UI.Forms.winout.tb1.Text = ""
                   f.Button20.PerformClick()
                   Assert.Equal("hallowelt", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyCodeWordIsReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.poly)
                   UI.Forms.winout.tb1.Text = "Hallo"
                   UI.Forms.winout.tb2.Text = "bleibt"
                   f.TextBox15.Text = "123"
                   ' A code word with no letters is reported, and tb2 keeps its old text.
                   Assert.Contains("Codewort", UI.Messages(Sub() f.Button19.PerformClick()))
                   Assert.Equal("bleibt", UI.Forms.winout.tb2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AutokeyUsesKeyThenPlainTextAsKeyStream()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.poly)
                   UI.Forms.winout.tb1.Text = "Angriff im Morgen"
                   f.TextBox21.Text = "zug"
                   f.Button28.PerformClick()
                   ' The key stream is z, u, g, then the plain text itself (a, n, g, ...). So n+u
                   ' = 13+20 = 33 mod 26 = h, and i+n = 8+13 = v.
                   Assert.Equal("zhmrvlwqrrwdsse", UI.Forms.winout.tb2.Text)
                   UI.Forms.winout.tb1.Text = ""
                   f.Button27.PerformClick()
                   Assert.Equal("angriffimmorgen", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub KlartextupdateReplacesCipherLettersByStatistikBoxes()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.analyse)
                   UI.Forms.winout.tb2.Text = "Xli qiwweki"
                   f.Button15.PerformClick()
                   ' Button15 opens the statistik window, whose buchstabeneu array holds one box
                   ' per cipher letter, a to z.
                   Dim neu = UI.Forms.statistik.buchstabeneu
                   For k = 0 To 25
                       neu(k).Text = "."
                   Next
                   neu(Asc("x") - 97).Text = "t"
                   neu(Asc("l") - 97).Text = "h"
                   neu(Asc("i") - 97).Text = "e"
                   f.CheckBox6.Checked = False
                   f.Button18.PerformClick()
                   ' With CheckBox6 off, every cipher letter without a mapping shows as the "." in
                   ' its box, and the space is removed.
                   Assert.Equal("the.e....e", UI.Forms.winout.tb1.Text)
                   f.CheckBox6.Checked = True
                   f.Button18.PerformClick()
                   ' With CheckBox6 on, unmapped letters appear as the upper-case cipher letter (q
                   ' to Q, w to W), while mapped ones stay lower-case.
                   Assert.Equal("theQeWWEKe", UI.Forms.winout.tb1.Text)
                   ' Reset, because the next test sees the same Form1 instance.
                   f.CheckBox6.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub KasiskiFindsBlockSizeKeyAndText()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.poly)
                   UI.Forms.winout.tb1.Text = German
                   f.TextBox15.Text = "licht"
                   f.Button19.PerformClick()
                   ' The plain text is captured after encryption, so the final comparison is
                   ' against whatever tb1 holds at that point.
                   Dim plain = UI.Forms.winout.tb1.Text
                   UI.Forms.winout.tb1.Text = ""
                   f.TabControl1.SelectedTab = f.analyse
                   f.Button21.PerformClick()
                   ' The block size of 5 equals the length of "licht", found by Button21 from
                   ' repeated fragments in the ciphertext alone, with tb1 empty.
                   Assert.Equal("5", f.TextBox16.Text)
                   ' The progress bar is hidden again once the search ends.
                   Assert.False(f.ProgressBar4.Visible)
                   f.Button22.PerformClick()
                   Assert.Equal("licht", f.TextBox17.Text)
                   f.Button23.PerformClick()
                   Assert.Equal(plain, UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FriedmanShowsCountIndexAndKeyLength()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.analyse)
                   UI.Forms.winout.tb2.Text = "aab bc"
                   f.Button24.PerformClick()
                   ' I = (2 + 2) / (5 * 4) = 0.2; L = 0.0377 * 5 / (4 * 0.2 - 0.0385 * 5 + 0.0762).
                   Assert.Equal("5", f.Label57.Text)
                   ' The third argument is the number of decimal places compared. Five letters
                   ' count, and the space does not.
                   Assert.Equal(0.2, CDbl(f.Label58.Text), 4)
                   ' 0.0377 * 5 = 0.1885 and the denominator is 0.8 - 0.1925 + 0.0762 = 0.6837,
                   ' giving about 0.2757.
                   Assert.Equal(0.28, CDbl(f.Label59.Text), 2)
               End Sub)
    End Sub
End Class
