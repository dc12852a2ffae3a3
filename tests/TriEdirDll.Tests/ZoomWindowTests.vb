''' <summary>
''' Drives ZoomWindow directly on a plain form. The first MouseUp sets the first corner and
''' mousedown, a move updates the second corner, and the next MouseUp fixes that corner and clears
''' mousedown. Dispose(form) then disposes the background bitmap given to MouseUp, which the test
''' shows by Width throwing ArgumentException.
''' </summary>
Public Class ZoomWindowTests

    <Fact>
    Public Sub OnAForm_ClickMoveClickGivesTheCornersAndDisposeFreesTheBackground()
        Using form As New Form With {.ClientSize = New Size(200, 150)}
            form.Show()
            Dim background As New Bitmap(200, 150)
            Dim zoomer As New ZoomWindow
            zoomer.MouseUp(form, New MouseEventArgs(MouseButtons.Left, 1, 10, 20, 0), background)
            Assert.True(zoomer.mousedown)
            zoomer.MouseMove(form, New MouseEventArgs(MouseButtons.None, 0, 50, 60, 0))
            Assert.Equal({10.0F, 20.0F, 50.0F, 60.0F}, {zoomer.X1, zoomer.Y1, zoomer.X2, zoomer.Y2})
            zoomer.MouseUp(form, New MouseEventArgs(MouseButtons.Left, 1, 70, 80, 0), background)
            Assert.False(zoomer.mousedown)
            Assert.Equal({10.0F, 20.0F, 70.0F, 80.0F}, {zoomer.X1, zoomer.Y1, zoomer.X2, zoomer.Y2})
            zoomer.Dispose(form)
            Assert.Throws(Of ArgumentException)(Function() background.Width)
        End Using
    End Sub

End Class
