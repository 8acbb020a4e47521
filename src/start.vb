''' <summary>
''' Fades this form in and then out, one step per timer tick, then shows Form1, hides itself and
''' fades Form1 in before stopping the timer. The fade field is the counter for all three phases,
''' and the fadein and fadein2 flags choose the phase.
''' </summary>
Public Class start
    Dim fadein As Boolean = True
    Dim fadein2 As Boolean = False
    Dim fade As Double = 0

    Private Sub start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If fadein Then
            If fade < 1 Then
                ' Steps of 0.02 take about 50 ticks to go from 0 to 1.
                fade += 0.02
                Opacity = fade
            Else
                fadein = False
            End If
        Else
            If fade > 0 Then
                fade -= 0.02
                Opacity = fade
            Else
                Form1.Show()
                Me.Visible = False
                fadein2 = True
                fade = 0
            End If

        End If
        If fadein2 Then
            If fade < 50 Then
                fade += 1
                Form1.Opacity = fade / 50
            Else
                fadein2 = False
                Timer1.Enabled = False
            End If
        End If
    End Sub
End Class
