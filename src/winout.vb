''' <summary>
''' A companion window that opens 744 pixels to the right of Form1 and keeps the two windows moving
''' together. While it is loaded, a fixed set of Form1 buttons plus CheckBox6 and CheckBox7 are
''' enabled. Disposing it disables that same set and re-enables Form1.Button1. It holds two text
''' boxes, tb1 and tb2, with buttons to clear either one or swap their contents, and a button that
''' sets Form1.morseoff to True.
''' </summary>
Public Class winout

    Private Sub winout_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form1.Button1.Enabled = True
        Form1.Button14.Enabled = False
        Form1.Button17.Enabled = False
        Form1.Button16.Enabled = False
        Form1.Button3.Enabled = False
        Form1.Button15.Enabled = False
        Form1.CheckBox6.Enabled = False
        Form1.CheckBox7.Enabled = False
        Form1.Button19.Enabled = False
        Form1.Button20.Enabled = False
        Form1.Button21.Enabled = False
        Form1.Button22.Enabled = False
        Form1.Button23.Enabled = False
        Form1.Button24.Enabled = False
        Form1.Button27.Enabled = False
        Form1.Button28.Enabled = False
        Form1.Button32.Enabled = False
        Form1.Button33.Enabled = False
        Form1.Button34.Enabled = False
        Form1.Button61.Enabled = False
        Form1.Button62.Enabled = False
    End Sub

    Private Sub winout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' StartPosition is set to Manual first so the Location assigned next is honored; the 744
        ' offset must match the one subtracted in winout_Move, e.g. Form1 at (100, 50) opens this
        ' window at (844, 50).
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(Form1.Location.X + 744, Form1.Location.Y)
        Form1.Button14.Enabled = True
        Form1.Button17.Enabled = True
        Form1.Button16.Enabled = True
        Form1.Button3.Enabled = True
        Form1.Button15.Enabled = True
        Form1.CheckBox6.Enabled = True
        Form1.Button19.Enabled = True
        Form1.Button20.Enabled = True
        Form1.Button21.Enabled = True
        Form1.Button22.Enabled = True
        Form1.Button23.Enabled = True
        Form1.Button27.Enabled = True
        Form1.Button28.Enabled = True
        Form1.Button24.Enabled = True
        Form1.Button32.Enabled = True
        Form1.Button33.Enabled = True
        Form1.Button34.Enabled = True
        Form1.Button61.Enabled = True
        Form1.Button62.Enabled = True
        Form1.CheckBox7.Enabled = True
    End Sub

    Private Sub winout_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Any mouse movement over this window raises it above overlapping windows such as Form1.
        Me.BringToFront()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        tb1.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        tb2.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim A As String
        ' A holds tb1's old text so it survives being overwritten and can be placed into tb2.
        A = tb1.Text
        tb1.Text = tb2.Text
        tb2.Text = A
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form1.morseoff = True
    End Sub

    Private Sub winout_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Me.StartPosition = FormStartPosition.Manual
        ' Moving this window drags Form1 along, keeping it 744 pixels to the left at the same
        ' height; this window at (900, 60) puts Form1 at (156, 60).
        Form1.Location = New Point(Me.Location.X - 744, Me.Location.Y)
    End Sub
End Class
