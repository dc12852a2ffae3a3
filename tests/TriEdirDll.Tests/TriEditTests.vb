Imports Res = TriEdirDll.My.Resources

''' <summary>
''' One test a job of TriEdit, driven as a host program drives it. The grid model is 20 by 20:
''' in the cell at the origin, triangle 1 lies below the diagonal and triangle 2 above it.
''' </summary>
Public Class TriEditTests

    ''' <summary>
    ''' Loading a 2 by 2 grid should fit all of it in the panel, centred, and draw its triangles.
    ''' </summary>
    <Fact>
    Public Sub ModelToEdit_DrawsTheModelFittedToTheView()
        ' Host shows a 400 by 300 form holding the editor, and disposing it closes the form, so
        ' each test starts from a fresh editor.
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' The grid runs from 0 to 20 on both axes, so the panel's centre pixel should track to
            ' about (10, 10).
            Dim centre = h.Track(h.Editor.pic.Width \ 2, h.Editor.pic.Height \ 2)
            Assert.InRange(centre.X, 9.5, 10.5)
            Assert.InRange(centre.Y, 9.5, 10.5)
            Dim low = h.Pixel(0, 0), high = h.Pixel(20, 20)
            Assert.True(h.Editor.pic.ClientRectangle.Contains(low) And h.Editor.pic.ClientRectangle.Contains(high))
            ' Model north is up the screen, so the pixel for (0, 0) has the larger Y. With 20
            ' units shown across 24.5 of the shorter side, the grid fills about 20 / 24.5 = 0.82
            ' of the height when the height is the shorter side, hence the 0.7 lower bound.
            Assert.InRange(low.Y - high.Y, h.Editor.pic.Height * 0.7, h.Editor.pic.Height)
            ' The Clear test expects this same colour to vanish once the model is gone.
            Assert.True(h.CountColour(Color.DarkGreen) > 100)
        End Using
    End Sub

    <Fact>
    Public Sub Contours_AreDrawnOnlyWhenSwitchedOn_InTheirColours()
        Using h As New Host
            ' The colours are set before loading so that the first drawing already uses them.
            ' Contours are off because Host never switches them on.
            h.Editor.contourColour = Color.Red
            h.Editor.triangleColour = Color.Blue
            TestModel.Grid(2, 2).Load(h.Editor)
            Assert.Equal(0, h.CountColour(Color.Red))
            Assert.True(h.CountColour(Color.Blue) > 100)
            h.Editor.drawTheContours = True
            ' Loading again redraws the view with the switch now on.
            TestModel.Grid(2, 2).Load(h.Editor)
            Assert.True(h.CountColour(Color.Red) > 100)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_LeavesNoTrianglesToDrawOrHandBack()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' Running Clear inside Dialogs closes and records any dialog it opens, so an empty
            ' list means it raised none.
            Dim dialogs = Host.Dialogs(Sub() h.Editor.Clear())
            Assert.Empty(dialogs)
            Assert.Equal(0, h.CountColour(Color.DarkGreen))
            Assert.Equal(0L, h.Editor.Return_Model().NumTris)
        End Using
    End Sub

    <Fact>
    Public Sub TrackChange_ReportsTheModelPointUnderTheCursorWithThreeDecimals()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            Dim w = h.Editor.pic.Width, ht = h.Editor.pic.Height
            ' The view holds 20 units and a margin of 2.25 on each side in the shorter side.
            Dim scale = Math.Min(w, ht) / 24.5
            ' This point is 60 pixels right of and 30 pixels below the centre, which keeps it
            ' inside the grid.
            Dim px = w \ 2 + 60, py = ht \ 2 + 30
            ' Screen Y grows downwards and model Y grows upwards, hence the minus. For example,
            ' with a scale of 10 pixels a unit, the expected point is (16, 7).
            Dim expected = {10 + (px - w / 2) / scale, 10 - (py - ht / 2) / scale}
            h.Track(px, py)
            For i = 0 To 1
                ' Exactly three decimals and no sign, since every point inside the grid is
                ' positive.
                Assert.Matches("^\d+\.\d{3}$", h.TrackedText(i))
                Assert.InRange(CDbl(h.TrackedText(i)), expected(i) - 0.01, expected(i) + 0.01)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MessageChange_GivesEachModeItsPromptAndSelectNone()
        Using h As New Host
            ' The buttons are clicked in this order, and the list must match it one for one.
            For Each button In {h.Editor.ToolStripZoom, h.Editor.ToolStripPan, h.Editor.ToolStripRealtime, h.Editor.DeleteButton, h.Editor.unDeleteButton, h.Editor.SwapButton, h.Editor.SelectButton}
                button.PerformClick()
            Next
            ' Messages holds every MessageChange since the editor was made. Equality therefore
            ' also shows that nothing came before the clicks and that each click raised exactly
            ' one message. The select mode sends an empty prompt.
            Assert.Equal({Res.TRI_EDIT_P1, Res.TRI_EDIT_P2, Res.TRI_EDIT_P3, Res.TRI_EDIT_P4, Res.TRI_EDIT_P5, Res.TRI_EDIT_P6, ""}, h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomWindow_ShowsTheAreaBetweenTwoClicks()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' A 6 by 4 window whose centre is (5, 4).
            Dim a = h.Pixel(2, 2), b = h.Pixel(8, 6)
            h.TwoClicks(h.Editor.ToolStripZoom, a, b)
            Dim centre = h.Track(h.Editor.pic.Width \ 2, h.Editor.pic.Height \ 2)
            Assert.InRange(centre.X, 4.8, 5.2)
            Assert.InRange(centre.Y, 3.8, 4.2)
            Dim left = h.Pixel(2, 4), right = h.Pixel(8, 4)
            ' The 6 units across the window should fill most of the width after zooming.
            Assert.InRange(right.X - left.X, h.Editor.pic.Width * 0.6, h.Editor.pic.Width)
        End Using
    End Sub

    <Fact>
    Public Sub RealtimeZoom_DragDownZoomsInAndDragUpZoomsOut()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' The model distance between two pixels 200 apart on one row, which shrinks as the
            ' view zooms in.
            Dim span = Function() h.Track(300, 100).X - h.Track(100, 100).X
            Dim whole = span()
            h.Editor.ToolStripRealtime.PerformClick()
            h.Mouse("Down", 200, 100)
            ' Dragging 10 pixels down should show 0.9 of the earlier span.
            h.Mouse("Move", 200, 110)
            Assert.InRange(span() / whole, 0.89, 0.91)
            ' Going back to the pressed row brings the span nearly, though not always exactly,
            ' back.
            h.Mouse("Move", 200, 100)
            Assert.InRange(span() / whole, 0.98, 1.0)
            h.Mouse("Up", 200, 100)
        End Using
    End Sub

    <Fact>
    Public Sub Pan_KeepsThePressedPointUnderTheCursorAndReleasesTheBufferItReplaces()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' The private buffer bitmap is read through reflection so the test can check that
            ' panning disposes it.
            Dim buffer = GetType(TriEdit).GetField("m_BufferBitmap", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim before As Bitmap = buffer.GetValue(h.Editor)
            ' The model point under the press, which must still be under the cursor after the
            ' drag.
            Dim pressed = h.Track(150, 100)
            h.Drag(h.Editor.ToolStripPan, New Point(150, 100), New Point(190, 160))
            Dim now = h.Track(190, 160)
            Assert.InRange(now.X, pressed.X - 0.01, pressed.X + 0.01)
            Assert.InRange(now.Y, pressed.Y - 0.01, pressed.Y + 0.01)
            ' A disposed bitmap has no size to give.
            Assert.Throws(Of ArgumentException)(Function() before.Width)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomExtents_RefitsTheWholeModelAndReturnsToSelect()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            Dim whole = h.Track(100, 100)
            ' The pan moves the view, so the extents button has something to undo.
            h.Drag(h.Editor.ToolStripPan, New Point(150, 100), New Point(250, 150))
            h.Editor.ToolStripExtent.PerformClick()
            ' Exact equality: the extents button gives the very mapping that loading gave.
            Assert.Equal(whole, h.Track(100, 100))
            Assert.True(h.Editor.SelectButton.Checked)
            Assert.False(h.Editor.ToolStripPan.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Delete_TakesOutExactlyTheTrianglesTheLineCrosses()
        Using h As New Host
            TestModel.Grid(2, 2).Load(h.Editor)
            ' Both ends lie in the cell at the origin: (2, 6) is above its diagonal, in triangle
            ' 2, and (7, 3) is below it, in triangle 1. So the line crosses only those two
            ' triangles.
            Dim a = h.Pixel(2, 6), b = h.Pixel(7, 3)
            h.TwoClicks(h.Editor.DeleteButton, a, b)
            Dim model = h.Editor.Return_Model()
            For t = 1 To 8
                ' A deleted triangle has Con 0 and layer 0, and the others keep -1 and 1.
                Assert.Equal(If(t <= 2, 0, -1), model.Con(t))
                Assert.Equal(If(t <= 2, 0, 1), model.layers(t))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Undelete_BringsBackExactlyTheTrianglesTheLineCrosses()
        Using h As New Host
            Dim m = TestModel.Grid(2, 2)
            ' Triangles 1 and 2 start out deleted.
            m.Con(1) = 0 : m.Layers(1) = 0 : m.Con(2) = 0 : m.Layers(2) = 0
            m.Load(h.Editor)
            ' Both ends are above the diagonal of the cell at the origin, so only triangle 2 comes
            ' back, and triangle 1 stays deleted. Triangle 3 was never touched.
            Dim a = h.Pixel(1, 5), b = h.Pixel(3, 8)
            h.TwoClicks(h.Editor.unDeleteButton, a, b)
            Dim model = h.Editor.Return_Model()
            Assert.Equal({0, -1, -1}, {model.Con(1), model.Con(2), model.Con(3)})
            Assert.Equal({0, 1, 1}, {model.layers(1), model.layers(2), model.layers(3)})
        End Using
    End Sub

    <Fact>
    Public Sub Swap_FlipsTheCommonSideOfTwoNeighbours()
        Using h As New Host
            ' The middle cell of a 3 by 3 grid: triangles 9 and 10, with a neighbour on every side.
            TestModel.Grid(3, 3).Load(h.Editor)
            ' The press at (17, 12) is in triangle 9, below the middle cell's diagonal. The
            ' release at (12, 17) is in triangle 10, above it.
            Dim a = h.Pixel(17, 12), b = h.Pixel(12, 17)
            h.Drag(h.Editor.SwapButton, a, b)
            Dim model = h.Editor.Return_Model()
            ' The diagonal from point 6 to point 11 becomes the one from point 7 to point 10.
            For t = 9 To 10
                Dim corners = {model.tri(1, t), model.tri(2, t), model.tri(3, t)}
                Assert.Contains(7L, corners)
                Assert.Contains(10L, corners)
            Next
            ' Every neighbour must point back exactly once (Single throws otherwise), and the
            ' shared side must run the opposite way in the neighbour. This is the same rule
            ' SetTriangles uses to build adj.
            For t = 1 To model.NumTris
                For k = 1 To 3
                    ' t is copied into a local so the lambda below reads this triangle's number.
                    Dim u = model.adj(k, t), this = t
                    If u = 0 Then Continue For
                    Dim back = Enumerable.Range(1, 3).Single(Function(s) model.adj(s, u) = this)
                    Assert.Equal(model.tri(k, t), model.tri(back Mod 3 + 1, u))
                    Assert.Equal(model.tri(k Mod 3 + 1, t), model.tri(back, u))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Swap_RefusesTrianglesWithNoCommonSide()
        Using h As New Host
            Dim m = TestModel.Grid(2, 2)
            m.Load(h.Editor)
            ' Copies of the arrays as loaded, to compare with what the editor hands back.
            Dim before = m.Tri.Clone(), adjBefore = m.Adj.Clone()
            ' (7, 2) is in triangle 1 and (12, 17) is in triangle 8, which share no side, so one
            ' dialog is expected and nothing changes.
            Dim a = h.Pixel(7, 2), b = h.Pixel(12, 17)
            Assert.Single(Host.Dialogs(Sub() h.Drag(h.Editor.SwapButton, a, b)))
            Dim model = h.Editor.Return_Model()
            Assert.Equal(before, model.tri)
            Assert.Equal(adjBefore, model.adj)
        End Using
    End Sub

    <Fact>
    Public Sub Draw_ShowsAnErrorInADialogTitledEC_EDIT_ERR_AndDoesNotThrow()
        Using h As New Host
            Dim m = TestModel.Grid(2, 2)
            ' A corner beyond the 9 points makes drawing fail. Dialogs would rethrow any exception
            ' from Load, so reaching the assert shows the error stayed inside the editor.
            m.Tri(1, 2) = 99
            Dim titles = Host.Dialogs(Sub() m.Load(h.Editor))
            Assert.Equal({Res.EC_EDIT_ERR}, titles)
            ' A neighbour beyond the triangles fails while the contours are traced.
            m = TestModel.Grid(2, 2)
            m.Adj(3, 1) = 99
            ' Contours are switched on so that the bad neighbour is followed.
            h.Editor.drawTheContours = True
            Assert.Single(Host.Dialogs(Sub() m.Load(h.Editor)))
        End Using
    End Sub

End Class
