''' <summary>
''' Builds the main form through the application's own startup path, then checks that its first
''' control shows a picture and that mouse events on that control drag the window with the cursor
''' until the button is released.
''' </summary>
Public Class XhairTests

    ' The main form as the program creates it: My.Application's OnCreateMainForm.
    Private Shared Function MainForm() As Form
        ' Reflection reaches the generated application class and its non-public members, so the
        ' form comes from the same creation call the program uses.
        Dim app = GetType(WindowsApplication1.Xhair3).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim instance = Activator.CreateInstance(app)
        app.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(instance, Nothing)
        Return CType(app.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(instance), Form)
    End Function

    <Fact>
    Public Sub MainFormShowsItsPicture()
        Assert.NotNull(CType(MainForm().Controls(0), PictureBox).Image)
    End Sub

    <Fact>
    Public Sub DraggingThePictureMovesTheWindowUntilRelease()
        Dim form = MainForm()
        Dim raise = Sub(name As String)
                        ' The mouse handlers are protected on Control, so they are invoked by
                        ' reflection; event coordinates stay zero because the expected locations
                        ' follow from Cursor.Position.
                        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.Controls(0), {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                    End Sub
        form.Location = New Drawing.Point(100, 100)
        Cursor.Position = New Drawing.Point(110, 120)
        raise("OnMouseDown")
        Cursor.Position = New Drawing.Point(140, 170)
        raise("OnMouseMove")
        ' Grab offset is (110−100, 120−100) = (10, 20); cursor (140, 170) minus that offset gives
        ' (130, 150).
        Assert.Equal(New Drawing.Point(130, 150), form.Location)
        raise("OnMouseUp")
        Cursor.Position = New Drawing.Point(200, 200)
        raise("OnMouseMove")
        ' After release, a further move must leave the window where it was.
        Assert.Equal(New Drawing.Point(130, 150), form.Location)
    End Sub
End Class
