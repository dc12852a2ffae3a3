''' <summary>
''' One test a job of TriEdit, driven as a host program drives it.
''' </summary>
Public Class TriEditTests

    <Fact>
    Public Sub ModelToEdit_DrawsTheModelFittedToTheView()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            Dim centre = h.Track(h.Editor.pic.Width \ 2, h.Editor.pic.Height \ 2)
            Assert.InRange(centre.X, 9.5, 10.5)
            Assert.InRange(centre.Y, 9.5, 10.5)
            Dim low = h.Pixel(0, 0), high = h.Pixel(20, 20)
            Assert.True(h.Editor.pic.ClientRectangle.Contains(low) And h.Editor.pic.ClientRectangle.Contains(high))
            Assert.InRange(low.Y - high.Y, h.Editor.pic.Height * 0.7, h.Editor.pic.Height)
            Assert.True(h.CountColour(Color.DarkGreen) > 100)
        End Using
    End Sub

    <Fact>
    Public Sub Draw_ShowsAnErrorInADialogTitledEC_EDIT_ERR_AndDoesNotThrow()
        Using h As New Host
            Dim m = TestModel.Grid(2, 2)
            m.Tri(1, 2) = 99
            Dim titles = Host.Dialogs(Sub() m.Load(h.Editor))
            Assert.Equal({TriEdirDll.My.Resources.EC_EDIT_ERR}, titles)
        End Using
    End Sub

End Class
