''' <summary>
''' Checks the Euler phi page: Button6 reads a modulus from TextBox5, shows phi in Label9 and the
''' units in TextBox6, and text with no number clears both.
''' </summary>
Public Class Mathe1Tests
    <Fact>
    Public Sub UnitsAndPhiOfM()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.math1)
                   f.TextBox5.Text = "m = 10"
                   f.Button6.PerformClick()
                   Assert.Equal("PHI =  4", f.Label9.Text)
                   ' The numbers below 10 that share no factor with 10 are 1, 3, 7 and 9, which is
                   ' why phi is 4.
                   Assert.Equal("  1  3  7  9", f.TextBox6.Text)
                   Assert.True(f.TabControl1.Enabled)
                   f.TextBox5.Text = "null"
                   f.Button6.PerformClick()
                   Assert.Equal("PHI = ", f.Label9.Text)
                   Assert.Equal("", f.TextBox6.Text)
               End Sub)
    End Sub
End Class
