''' <summary>
''' Tests Form1's number tools: the least common multiple and phi on math1, the calculator on tr
''' that combines RichTextBox1 to 3 into RichTextBox4, and base conversion between rtb1 and rtb2 on
''' konv. It also calls funktionen1.dualdifneg directly. Several cases use values far above the Long
''' range. The error cases check both the message and that the previous result stays in place.
''' </summary>
Public Class BigNumberTests
    ''' <summary>
    ''' 2^100 in decimal, far above Long.MaxValue of about 9.2e18.
    ''' </summary>
    Private Const TwoTo100 As String = "1267650600228229401496703205376"

    <Fact>
    Public Sub KgvOfTwoNumbersAndEmptyFieldIsReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.math1)
                   f.TextBox27.Text = "12"
                   f.TextBox28.Text = "18"
                   f.Button37.PerformClick()
                   ' 12 = 2^2*3 and 18 = 2*3^2, so the least common multiple is 2^2*3^2 = 36.
                   Assert.Equal("36", f.Label67.Text)
                   f.TextBox28.Text = ""
                   ' An empty field fails the greater-than-0 check, and Label67 keeps its 36.
                   Assert.Contains("größer 0", UI.Messages(Sub() f.Button37.PerformClick()))
                   Assert.Equal("36", f.Label67.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhiCountsEachRepeatedPrimeFactorOnce()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.math1)
                   f.TextBox22.Text = "360"
                   f.Button29.PerformClick()
                   ' 360 = 2^3*3^2*5, so phi = 360 * 1/2 * 2/3 * 4/5 = 96; each prime is used once
                   ' however often it divides 360.
                   Assert.Equal("PHI (n) = 96", f.Label62.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorButtonsComputeTheirCaptionsAndZeroModulusIsReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.tr)
                   Dim erg = Function(button As Button) As String
                                 button.PerformClick()
                                 Return f.RichTextBox4.Text
                             End Function
                   ' Among the expected values, 26, 14, 120 and 64000000 equal 20 + 6, 20 - 6, 20
                   ' * 6 and 20^6.
                   f.RichTextBox1.Text = "20"
                   f.RichTextBox2.Text = "6"
                   f.RichTextBox3.Text = "9"
                   Assert.Equal("2", erg(f.Button40))
                   Assert.Equal("6", erg(f.Button41))
                   Assert.Equal("3", erg(f.Button43))
                   Assert.Equal("26", erg(f.Button44))
                   Assert.Equal("8", erg(f.Button45))
                   Assert.Equal("14", erg(f.Button46))
                   Assert.Equal("5", erg(f.Button47))
                   Assert.Equal("120", erg(f.Button48))
                   Assert.Equal("3", erg(f.Button49))
                   Assert.Equal("1", erg(f.Button50))
                   Assert.Equal("64000000", erg(f.Button51))
                   Assert.Equal("2", erg(f.Button52))
                   Assert.Equal("4", erg(f.Button4))
                   Assert.Equal("5", erg(f.Button56))
                   f.RichTextBox1.Text = "8"
                   ' Button4 gives 4 for 20 and 2 for 8, the whole part of each square root; later
                   ' 2^100 gives 2^50 = 1125899906842624.
                   Assert.Equal("2", erg(f.Button4))
                   f.RichTextBox3.Text = "0"
                   ' With a zero third field Button40 only shows the message, so RichTextBox4
                   ' keeps 2 from Button4.
                   Assert.Contains("c darf nicht 0 sein", UI.Messages(Sub() f.Button40.PerformClick()))
                   Assert.Equal("2", f.RichTextBox4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorSwapsFieldsAndWorksBeyondLong()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.tr)
                   f.RichTextBox1.Text = "100"
                   f.RichTextBox2.Text = "2"
                   f.RichTextBox3.Text = "3"
                   f.Button42.PerformClick()
                   ' Button42 swaps the first two fields, so Button51 then raises 2 to the 100th
                   ' power.
                   Assert.Equal({"2", "100"}, {f.RichTextBox1.Text, f.RichTextBox2.Text})
                   f.Button51.PerformClick()
                   Assert.Equal(TwoTo100, f.RichTextBox4.Text)
                   ' Button54 swaps RichTextBox1 and RichTextBox4, putting 2^100 first and 2 into
                   ' the result field.
                   f.Button54.PerformClick()
                   Assert.Equal({TwoTo100, "2"}, {f.RichTextBox1.Text, f.RichTextBox4.Text})
                   f.Button4.PerformClick()
                   Assert.Equal("1125899906842624", f.RichTextBox4.Text)
                   ' Button53 swaps RichTextBox1 and RichTextBox3: 3 returns to the first field
                   ' and 2^100 goes to the third.
                   f.Button53.PerformClick()
                   Assert.Equal({"3", TwoTo100}, {f.RichTextBox1.Text, f.RichTextBox3.Text})
               End Sub)
    End Sub

    ''' <summary>
    ''' The first digit is the sign and the rest the value. "101" is +1, so 1 - (-2) = 3 gives
    ''' "111", and a zero result comes back as a bare "0".
    ''' </summary>
    <Fact>
    Public Sub SignedDifferenceSubtractsANegativeValue()
        ' A leading 0 marks a negative binary number, so "010" is -2 and "011" is -3.
        Assert.Equal("111", Global.Evvitro._2.funktionen1.dualdifneg("101", "010"))
        Assert.Equal("0", Global.Evvitro._2.funktionen1.dualdifneg("010", "010"))
        ' "011" is -3, and -3 - (-2) = -1, written as sign 0 followed by 1.
        Assert.Equal("01", Global.Evvitro._2.funktionen1.dualdifneg("011", "010"))
    End Sub

    <Fact>
    Public Sub ConversionUsesFirstTickedBaseEachWayAndMissingBaseIsReported()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.konv)
                   ' All eight boxes are cleared so only the ticks set below count. cbq boxes set
                   ' the base of rtb1 and cbz boxes the base of rtb2, and the first ticked box of
                   ' each group wins.
                   For Each box In {f.cbq1, f.cbq2, f.cbq3, f.cbq4, f.cbz1, f.cbz2, f.cbz3, f.cbz4}
                       box.Checked = False
                   Next
                   f.cbq1.Checked = True
                   f.cbz3.Checked = True
                   f.cbz4.Checked = True
                   ' The number is 2^80 - 1, so with cbz3 ticked before cbz4 it becomes twenty
                   ' hexadecimal f digits of 4 bits each.
                   f.rtb1.Text = "1208925819614629174706175"
                   f.Button38.PerformClick()
                   Assert.Equal("ffffffffffffffffffff", f.rtb2.Text)
                   f.cbq1.Checked = False
                   f.cbq4.Checked = True
                   f.rtb2.Text = "FF"
                   ' Button39 converts back from rtb2 to rtb1: FF is 255, and 255 = 3*64 + 7*8 + 7
                   ' gives octal 377 under cbq4.
                   f.Button39.PerformClick()
                   Assert.Equal("377", f.rtb1.Text)
                   f.cbz3.Checked = False
                   f.cbz2.Checked = True
                   ' Octal 377 is again 255, which under cbz2 gives eight binary ones.
                   f.Button38.PerformClick()
                   Assert.Equal("11111111", f.rtb2.Text)
                   f.cbq1.Checked = True
                   ' cbq1 comes before the still-ticked cbq4, so the result is written in decimal
                   ' as 255.
                   f.Button39.PerformClick()
                   Assert.Equal("255", f.rtb1.Text)
                   f.cbq1.Checked = False
                   f.cbq4.Checked = False
                   ' With no cbq box ticked, Button38 shows the base message and rtb2 keeps its
                   ' previous content.
                   Assert.Contains("Basis", UI.Messages(Sub() f.Button38.PerformClick()))
                   Assert.Equal("11111111", f.rtb2.Text)
               End Sub)
    End Sub
End Class
