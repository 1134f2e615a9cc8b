''' <summary>
''' Purple background is the transparency key, so only the crosshair image shows.
''' </summary>
Public Class Xhair3

    Private Sub Xhair3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
