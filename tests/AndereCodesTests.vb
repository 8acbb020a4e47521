''' <summary>
''' Tests the Morse buttons. Button32 encodes tb1 into tb2, and Button33 decodes tb2 into tb1 and
''' rewrites tb2. Button34 plays tb2 and is stopped through Button4 of the output window.
''' </summary>
Public Class AndereCodesTests
    <Fact>
    Public Sub MorseEncodesDecodesAndPlays()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.andereCodes)
                   Dim w = UI.Forms.winout
                   w.tb1.Text = "SOS ch!"
                   f.Button32.PerformClick()
                   ' S, O, S and "ch" give four codes; the spaces and "!" add nothing.
                   Assert.Equal("... --- ... ---- ", w.tb2.Text)
                   w.tb2.Text = ".-  -... xyz ----"
                   f.Button33.PerformClick()
                   Assert.Equal("abch", w.tb1.Text)
                   ' The double space yields one "#" and so one space. "xyz" is unknown and adds
                   ' nothing, so the spaces on both sides of it stay before "----".
                   Assert.Equal(".- -...  ----", w.tb2.Text)
                   w.tb2.Text = ".- x"
                   Dim started = DateTime.Now
                   f.Button34.PerformClick()
                   Assert.Equal(".- ", w.tb2.Text)
                   ' ".- x" is cleaned to ".- ", whose one space makes a 0.5 s pause; the limit
                   ' leaves some slack for the timer.
                   Assert.True((DateTime.Now - started).TotalSeconds >= 0.45)
                   Assert.True(f.Button34.Enabled AndAlso f.TabControl1.Enabled)
                   Assert.False(w.Button4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsMorsePlaybackAtTheNextPause()
        UI.Run(Sub()
                   Dim f = UI.Main(UI.Forms.Form1.andereCodes)
                   UI.Forms.winout.tb2.Text = ". . . . . . . . . . . . . . . . . . . ."
                   ' Twenty dots with 19 pauses would take over 9 s, so finishing under 3 s shows
                   ' the stop from Button4 took effect at a following pause.
                   Dim stopper As New Timer With {.Interval = 300}
                   AddHandler stopper.Tick, Sub()
                                                stopper.Stop()
                                                UI.Forms.winout.Button4.PerformClick()
                                            End Sub
                   stopper.Start()
                   Dim started = DateTime.Now
                   f.Button34.PerformClick()
                   Assert.True((DateTime.Now - started).TotalSeconds < 3)
                   Assert.True(f.Button32.Enabled AndAlso f.Button33.Enabled)
               End Sub)
    End Sub
End Class
