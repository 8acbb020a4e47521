''' <summary>
''' Checks Button5 on the prime page. It writes a verdict for TextBox4 into Label7 and, with
''' CheckBox14 ticked, also writes the factorisation into TextBox13.
''' </summary>
Public Class PrimzahlTests
    <Fact>
    Public Sub PrimeTestAndFactorisation()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.prim)
                   f.TextBox4.Text = "97"
                   f.Button5.PerformClick()
                   Assert.Equal("97 ist eine Primzahl.", f.Label7.Text)
                   f.TextBox4.Text = "2"
                   f.Button5.PerformClick()
                   ' 2 is the smallest prime and is accepted as one.
                   Assert.Equal("2 ist eine Primzahl.", f.Label7.Text)
                   f.CheckBox14.Checked = True
                   f.TextBox4.Text = "360"
                   f.Button5.PerformClick()
                   Assert.Equal("360 ist keine Primzahl. ", f.Label7.Text)
                   ' 360 = 2^3 * 3^2 * 5; factors appear in ascending order with repeats.
                   Assert.Equal("= 2 * 2 * 2 * 3 * 3 * 5", f.TextBox13.Text)
                   f.TextBox4.Text = "1"
                   f.Button5.PerformClick()
                   ' 1 is reported as not prime.
                   Assert.Equal("1 ist keine Primzahl. ", f.Label7.Text)
               End Sub)
    End Sub
End Class
