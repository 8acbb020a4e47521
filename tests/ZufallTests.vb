''' <summary>
''' Tests the random page. A mouse move over PictureBox5 writes a whole number between the bounds in
''' TextBox2 and TextBox3 into TextBox29, and Button55 builds a password from the ticked character
''' classes.
''' </summary>
Public Class ZufallTests
    <Fact>
    Public Sub MouseOverPictureGivesNumbersFromLowerToUpperBound()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Zufall)
                   f.TextBox2.Text = "-1"
                   f.TextBox3.Text = "1"
                   Dim seen As New Collections.Generic.HashSet(Of String)
                   ' Three values with 300 draws: the chance of never seeing one of them is about
                   ' 3 * (2/3)^300, which is negligible.
                   For k = 1 To 300
                       UI.Raise(f.PictureBox5, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
                       seen.Add(f.TextBox29.Text)
                   Next
                   ' Both bounds are inclusive, so -1 to 1 gives exactly three values.
                   Assert.True(seen.SetEquals({"-1", "0", "1"}), String.Join(" ", seen))
                   ' Bounds the wrong way round or no number are ignored.
                   For Each bounds In {({"9", "3"}), ({"x", "3"})}
                       f.TextBox2.Text = bounds(0)
                       f.TextBox3.Text = bounds(1)
                       f.TextBox29.Text = ""
                       ' Bad bounds give no message and no number.
                       Assert.Equal("", UI.Messages(Sub() UI.Raise(f.PictureBox5, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))))
                       Assert.Equal("", f.TextBox29.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PasswordHasTheLengthAndOnlyTheTickedClasses()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.Zufall)
                   f.CheckBox9.Checked = False
                   f.CheckBox10.Checked = False
                   f.CheckBox11.Checked = True
                   f.CheckBox12.Checked = False
                   f.CheckBox13.Checked = True
                   f.TextBox30.Text = "60"
                   f.Button55.PerformClick()
                   Dim pw = f.TextBox31.Text
                   Assert.Equal(60, pw.Length)
                   ' With only CheckBox11 and CheckBox13 ticked, every character comes from the
                   ' digits and the German umlauts and ß.
                   Assert.All(pw, Sub(ch) Assert.Contains(CStr(ch), "0123456789äöüÄÖÜß"))
                   Assert.Contains(pw, Function(ch) Char.IsDigit(ch))
                   ' Sixty characters containing both digits and other letters show that each
                   ' ticked class is used.
                   Assert.Contains(pw, Function(ch) Not Char.IsDigit(ch))
                   ' A length of 0, or no class ticked, is reported.
                   f.TextBox30.Text = "0"
                   Assert.Contains("Zeichenanzahl", UI.Messages(Sub() f.Button55.PerformClick()))
                   f.TextBox30.Text = "10"
                   f.CheckBox11.Checked = False
                   f.CheckBox13.Checked = False
                   Assert.Contains("Zeichenart", UI.Messages(Sub() f.Button55.PerformClick()))
                   ' Failed requests leave the previous password in TextBox31.
                   Assert.Equal(pw, f.TextBox31.Text)
               End Sub)
    End Sub
End Class
