''' <summary>
''' Exercises the RSA page. Button59 turns p and q into N and PHI(N), Button60 makes e and d from
''' them, and Button63 computes d for a typed e. Button61 encrypts winout.tb1 into tb2 and Button62
''' decrypts tb2 back.
''' </summary>
Public Class RsaTests
    <Fact>
    Public Sub KeysFromTypedValuesCarryTextThroughEncryptionAndBack()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.rsa)
                   ' 67591 = 257 * 263 and 67072 = 256 * 262.
                   f.TextBox36.Text = "67591"
                   f.TextBox37.Text = "67072"
                   f.Button60.PerformClick()
                   Dim e As Long = CLng(f.TextBox38.Text), d As Long = CLng(f.TextBox39.Text)
                   ' Whatever e Button60 picks, d must be its inverse modulo PHI(N).
                   Assert.Equal(1L, (e * d) Mod 67072)
                   f.TextBox38.Text = "11"
                   f.Button63.PerformClick()
                   ' 11 * 12195 = 134145 = 2 * 67072 + 1.
                   Assert.Equal("12195", f.TextBox39.Text)
                   UI.Forms.winout.tb1.Text = "Hallo RSA"
                   f.Button61.PerformClick()
                   Assert.DoesNotContain("Hallo", UI.Forms.winout.tb2.Text)
                   UI.Forms.winout.tb1.Text = ""
                   f.Button62.PerformClick()
                   ' The decrypted text is expected to end with a space that the input did not
                   ' have.
                   Assert.Equal("Hallo RSA ", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SmallValuesAndEmptyCiphertextAreReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.rsa)
                   f.TextBox37.Text = "8"
                   ' A PHI(N) of 8 is rejected with a message instead of keys.
                   Assert.Contains("kein sinnvoller wert in PHI(N)", UI.Messages(Sub() f.Button60.PerformClick()))
                   f.TextBox36.Text = "3233" : f.TextBox38.Text = "17"
                   UI.Forms.winout.tb1.Text = "Hallo"
                   ' N = 3233 with e = 17 and PHI still 8 is refused before encrypting.
                   Assert.Contains("vernünftige Werte", UI.Messages(Sub() f.Button61.PerformClick()))
                   UI.Forms.winout.tb2.Text = ""
                   f.Button62.PerformClick()
                   ' Empty ciphertext still overwrites tb1, which held "Hallo", with empty text.
                   Assert.Equal("", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChosenPrimesGiveKeysThatCarryTextThroughEncryptionAndBack()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.rsa)
                   f.Button58.PerformClick()
                   Dim p As Long = CLng(f.TextBox34.Text), q As Long = CLng(f.TextBox35.Text)
                   Assert.NotEqual(p, q)
                   ' Button58 picks two distinct primes whose product lies between 65537 and one
                   ' million.
                   Assert.InRange(p * q, 65537L, 1000000L)
                   ' Button59 accepts p and q only as primes.
                   Assert.Equal("", UI.Messages(Sub() f.Button59.PerformClick()))
                   Assert.Equal(CStr(p * q), f.TextBox36.Text)
                   Assert.Equal(CStr((p - 1) * (q - 1)), f.TextBox37.Text)
                   f.Button60.PerformClick()
                   UI.Forms.winout.tb1.Text = "Geheim: RSA!"
                   f.Button61.PerformClick()
                   UI.Forms.winout.tb1.Text = ""
                   f.Button62.PerformClick()
                   Assert.Equal("Geheim: RSA!", UI.Forms.winout.tb1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NonPrimePOrQIsReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.rsa)
                   f.TextBox34.Text = "257"
                   f.TextBox35.Text = "221"
                   f.TextBox36.Text = ""
                   ' 221 = 13 * 17, so q is rejected and N stays empty.
                   Assert.Contains("Primzahlen", UI.Messages(Sub() f.Button59.PerformClick()))
                   Assert.Equal("", f.TextBox36.Text)
               End Sub)
    End Sub
End Class
