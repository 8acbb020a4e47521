''' <summary>
''' On load, builds one row per letter from a to z, each with a letter label, a percentage label in
''' prozent and a text box in buchstabeneu. The two public arrays let other code fill in the rows.
''' Loading enables Form1.Button18 and disposing disables it again.
''' </summary>
Public Class statistik
    Public prozent(26) As Label
    Public buchstabeneu(26) As TextBox
    Private Sub statistik_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form1.Button18.Enabled = False
    End Sub


    Private Sub statistik_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Button18.Enabled = True
        Me.Visible = False
        Me.DesktopLocation = New Point(0, 0)
        Dim labels(26) As Label 'Labels
        Dim checkboxen(26) As CheckBox
        Dim h As Long
        Dim a(26) As Single
        ' Each row sits 23 pixels below the one before, starting at y 70, so row 25 ('z', Chr(97 +
        ' 25)) lands at y 645. Index 26 of each array stays Nothing.
        For h = 0 To 25
            labels(h) = New Label()
            labels(h).Text = Chr(97 + h)
            labels(h).Size = New Point(20, 20)
            labels(h).Location = New Point(40, 70 + 23 * h)
            Me.Controls.Add(labels(h))

            prozent(h) = New Label()
            prozent(h).Text = "00.00 %"
            prozent(h).Location = New Point(80, 71 + 23 * h)
            prozent(h).Size = New Point(50, 20)
            Me.Controls.Add(prozent(h))

            buchstabeneu(h) = New TextBox()
            buchstabeneu(h).Text = "."
            buchstabeneu(h).Location = New Point(250, 70 + 23 * h)
            buchstabeneu(h).Size = New Point(20, 20)
            buchstabeneu(h).TextAlign = HorizontalAlignment.Center
            Me.Controls.Add(buchstabeneu(h))

        Next
    End Sub

    Private Sub statistik_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Me.BringToFront()
    End Sub
End Class
