''' <summary>
''' Tests the monoalphabetic page together with the input/output window winout. Form1's default
''' instance is shared across tests. Plain text goes into winout.tb1, one Form1 button writes the
''' ciphertext into tb2, and a second button decrypts tb2 back into tb1.
''' </summary>
Public Class MonoalphabetischTests
    <Fact>
    Public Sub InputOutputWindowEnablesCryptoButtonsUntilItCloses()
        UI.Run(Sub()
                   Dim f = UI.Main()
                   Dim w = UI.Forms.winout
                   Assert.True(w.Visible)
                   ' After Button1 has opened winout, it stays disabled and the cipher controls
                   ' stay enabled until winout closes.
                   Assert.False(f.Button1.Enabled)
                   Assert.True(f.Button3.Enabled AndAlso f.Button61.Enabled AndAlso f.CheckBox7.Enabled)
                   w.tb1.Text = "oben" : w.tb2.Text = "unten"
                   w.Button3.PerformClick()
                   Assert.Equal("unten", w.tb1.Text)
                   Assert.Equal("oben", w.tb2.Text)
                   w.Button1.PerformClick() : w.Button2.PerformClick()
                   Assert.Equal("", w.tb1.Text & w.tb2.Text)
                   w.Close()
                   Assert.True(f.Button1.Enabled)
                   Assert.False(f.Button3.Enabled OrElse f.Button61.Enabled OrElse f.CheckBox7.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub KeywordPermutationEncryptsAndDecrypts()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.mono)
                   f.TextBox1.Text = "Schlüssel"
                   f.ComboBox1.Text = "d"
                   f.Button2.PerformClick()
                   ' The key keeps only the first occurrence of each lower-case letter, so
                   ' "Schlüssel" loses the ü, the second s and the second l.
                   Assert.Equal("schle", f.Label25.Text)
                   ' With start letter d, the letters a, b and c take the leftover x, y and z, and
                   ' d onward take the key. So "Dach" maps d to s, a to x, c to z and h to e.
                   Assert.StartsWith("x  y  z  s  c  h  l  e  a  b  d", f.Label23.Text)
                   UI.Forms.winout.tb1.Text = "Dach"
                   f.Button3.PerformClick()
                   Assert.Equal("sxze", UI.Forms.winout.tb2.Text)
                   UI.Forms.winout.tb1.Text = ""
                   f.Button14.PerformClick()
                   Assert.Equal("dach", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AffineCipherEncryptsAndDecryptsWithInverseAndKeepsShiftBelow26()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.mono)
                   f.DomainUpDown2.SelectedIndex = f.DomainUpDown2.Items.IndexOf("5")
                   ' 5 * 21 = 105 = 4 * 26 + 1, so Label34 shows 21 as the inverse of 5 mod 26.
                   Assert.Equal("21", f.Label34.Text)
                   f.TextBox14.Text = "x34"
                   UI.Raise(f.TextBox14, "OnLeave", EventArgs.Empty)
                   Assert.Equal("8", f.TextBox14.Text)
                   UI.Forms.winout.tb1.Text = "Cäsar"
                   f.Button17.PerformClick()
                   ' With factor 5 and shift 8, c (2) becomes 18 = s, s (18) becomes 98 mod 26 =
                   ' 20 = u, and the ä is dropped.
                   Assert.Equal("suip", UI.Forms.winout.tb2.Text)
                   f.Button16.PerformClick()
                   Assert.Equal("csar", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub
End Class
