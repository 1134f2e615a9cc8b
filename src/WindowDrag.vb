''' <summary>
''' Moves a form with the cursor: mouse-down stores the cursor's offset from the form's corner,
''' mouse-move keeps that offset, and mouse-up stops it.
''' </summary>
Module WindowDrag
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Sub MoveMouseDown(ByVal Form)
        drag = True
        ' With the cursor at X 500 and Left at 300, this stores 200, so each later move sets Left
        ' to the cursor's X minus 200.
        mousex = Cursor.Position.X - Form.Left
        mousey = Cursor.Position.Y - Form.Top
    End Sub

    Sub MoveMouseMove(ByVal Form)
        If drag Then
            Form.Top = Cursor.Position.Y - mousey
            Form.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Sub MoveMouseUp()
        drag = False
    End Sub
End Module
