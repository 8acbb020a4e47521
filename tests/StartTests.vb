''' <summary>
''' Shows the splash form, waits for Form1 to fade in and the splash to hide, then checks that
''' closing Form1 fades it out and ends the UI thread.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashFadesInMainWindowAndClosingEndsProgram()
        UI.Run(Sub()
                   Dim splash = UI.Forms.start
                   splash.Show()
                   Dim f = UI.Forms.Form1
                   Assert.True(UI.Until(Function() f.Visible AndAlso f.Opacity >= 0.99 AndAlso Not splash.Visible))
                   f.Close()
                   ' Close does not dispose at once, because the window fades before the program
                   ' exits.
                   Assert.False(f.IsDisposed)
                   Assert.True(UI.Until(Function() f.Opacity < 0.5))
               End Sub)
        Assert.True(UI.Ended(10))
    End Sub
End Class
