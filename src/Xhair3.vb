''' <summary>
''' Purple background is the transparency key, so only the crosshair image shows.
''' </summary>
Public Class Xhair3

    Private Sub Xhair3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each picture box mouse event is handed to a shared helper that receives this form.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        MoveMouseDown(Me)
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' MouseMove also fires with no button held, so this runs on every hover, not only between
        ' down and up.
        MoveMouseMove(Me)
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Unlike down and move, release passes no form.
        MoveMouseUp()
    End Sub
End Class
