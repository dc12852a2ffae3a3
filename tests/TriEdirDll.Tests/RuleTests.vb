''' <summary>
''' The rules of Lib_Dll and ERRORS that the jobs rest on.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub LineThroughTri_CountsALineCrossingOrInsideButNotOneThatMisses()
        ' The triangle (0, 0) (10, 0) (0, 10).
        Assert.True(LineThroughTri(0, 0, 10, 0, 0, 10, -5, 2, 15, 2))
        Assert.True(LineThroughTri(0, 0, 10, 0, 0, 10, 1, 1, 2, 3))
        Assert.False(LineThroughTri(0, 0, 10, 0, 0, 10, 8, 8, 9, 6))
    End Sub

    <Fact>
    Public Sub FindTri32_WalksToTheTriangleHoldingThePointAndGivesNoneOutside()
        Dim m = TestModel.Grid(2, 2)
        Dim found As Long, edge As Integer
        findTri32(7, 2, m.X, m.Y, m.Tri, m.Adj, m.NumTris, found, edge)
        Assert.Equal(1L, found)
        found = 0
        findTri32(25, 5, m.X, m.Y, m.Tri, m.Adj, m.NumTris, found, edge)
        Assert.Equal(0L, found)
    End Sub

    <Fact>
    Public Sub SwapOverTriangles32_SwapsAcrossAnAxisAlignedSideAndRefusesAPairWhoseSwapWouldOverlap()
        Dim ok As Boolean, pt1, pt2, pt3 As Long, pt4 As Object = Nothing
        ' Across the vertical side 2-5 (triangles 1 and 4), then the horizontal side 4-5 (2 and 5).
        Dim grid = TestModel.Grid(2, 2)
        For Each pair In {({1L, 4L, 1L, 6L}), ({2L, 5L, 1L, 8L})}
            Assert.Empty(Host.Dialogs(Sub() SwapOverTriangles32(pair(0), pair(1), grid.Tri, grid.Adj, grid.Con, grid.X, grid.Y, pt1, pt2, pt3, pt4, ok)))
            Assert.True(ok)
            For Each t In {pair(0), pair(1)}
                Dim corners = {grid.Tri(1, t), grid.Tri(2, t), grid.Tri(3, t)}
                Assert.Contains(pair(2), corners)
                Assert.Contains(pair(3), corners)
            Next
        Next
        ' The line between the corners opposite the common side passes beyond its end, then through it.
        For Each xs In {New Double() {0, 0, 10, 12, 14}, New Double() {0, 0, 10, 10, 10}}
            Dim m As New TestModel With {.X = xs, .Y = {0, 0, 3, 9, 1}, .NumCoords = 4}
            m.SetTriangles(New List(Of Long()) From {New Long() {1, 2, 3}, New Long() {2, 1, 4}})
            Dim before = m.Tri.Clone()
            ok = True
            Assert.Single(Host.Dialogs(Sub() SwapOverTriangles32(1, 2, m.Tri, m.Adj, m.Con, m.X, m.Y, pt1, pt2, pt3, pt4, ok)))
            Assert.False(ok)
            Assert.Equal(before, m.Tri)
        Next
    End Sub

    ''' <summary>
    ''' The segments that DrawContours saves for m at every 0.5, in the order it traces them.
    ''' </summary>
    Private Shared Function Saved(ByVal m As TestModel) As List(Of String)
        Dim coords(,) As Double = Nothing, count As Integer
        DrawContours(Nothing, m.X, m.Y, m.Z, m.NumCoords, m.Tri, m.Adj, m.Con, m.NumTris, 0.5, Color.Red, 0, 0, True, coords, count)
        Return Enumerable.Range(1, count).Select(Function(i) String.Format("{0:0.###},{1:0.###}-{2:0.###},{3:0.###}", coords(0, i), coords(1, i), coords(3, i), coords(4, i))).ToList()
    End Function

    ''' <summary>
    ''' The segments drawn for m, each once, ends in order, without those of zero length.
    ''' </summary>
    Private Shared Function Drawn(ByVal m As TestModel) As List(Of String)
        Dim ends = From segment In Saved(m) Select pair = segment.Split("-"c) Where pair(0) <> pair(1)
        Return (From pair In ends Select String.Join("-", pair.OrderBy(Function(e) e))).Distinct().OrderBy(Function(e) e).ToList()
    End Function

    <Fact>
    Public Sub DrawContours_SavesSegmentsAtInterpolatedPlacesNoneInDeletedTrianglesAndTracesEachContourOnToBothEnds()
        ' Heights 0, 1, 1.5 on triangle 1 and 0, 1.5, 0.5 on triangle 2, which is deleted.
        Dim m = TestModel.Grid(1, 1)
        m.Con(2) = 0
        Assert.Equal({"10,0-6.667,6.667", "3.333,3.333-5,0"}, Drawn(m))
        ' Rising northward, level 0 runs along the south edge and on round the corner at (10, 0).
        ' Level 0.5 is first met halfway: its trace goes west to the edge, then back from its first
        ' point (a zero-length segment) and east to the other edge.
        m = TestModel.Grid(2, 1)
        For p = 1 To m.NumCoords : m.Z(p) = m.Y(p) / 10 : Next
        Assert.Equal({"0,0-10,0", "10,0-20,0", "0,0-0,0", "10,5-5,5", "5,5-0,5", "10,5-10,5", "10,5-15,5", "15,5-20,5"}, Saved(m).Take(8))
        ' Level 0.5 through the corners (0, 0), (10, 10), (10, 20) and (0, 20), level 1 through
        ' (10, 0), (20, 10) and (20, 20). A trace that stops at a triangle already traced does not
        ' upset the next one.
        m = TestModel.Grid(2, 2)
        m.Z = {0, 0.5, 1, 1.5, 0, 0.5, 1, 0.5, 0.5, 1}
        Assert.Equal({"0,0-10,10", "0,20-10,20", "10,0-20,10", "10,10-10,20", "20,10-20,20"}, Drawn(m))
    End Sub

    <Fact>
    Public Sub SetScaleOrig_ShowsItsErrorWhenTheViewHasNoSize()
        Using bmp As New Bitmap(10, 10), gr = Graphics.FromImage(bmp), pic As New Panel With {.Size = New Size(0, 0)}
            Dim trans As Drawing2D.Matrix = Nothing
            Assert.Equal({"Error in Set Scale"}, Host.Dialogs(Sub() setScaleOrig(gr, pic, trans, 0, 10, 10, 0)))
        End Using
    End Sub

    <Fact>
    Public Sub GlobalErrortrap_GivesNothingWithoutAnErrorAndOtherwiseTheAnswerToItsDialog()
        Dim result As Short = -1
        Err.Clear()
        Assert.Empty(Host.Dialogs(Sub() result = globalErrortrap("Draw")))
        Assert.Equal(0S, result)
        Try
            Err.Raise(13)
        Catch
            Assert.Equal({"Error in Draw"}, Host.Dialogs(Sub() result = globalErrortrap("Draw")))
        End Try
        Assert.Equal(2S, result)
        ' Error 5 offers Abort, Retry and Ignore.
        For Each answer In {"Retry", "Ignore"}
            Try
                Err.Raise(5)
            Catch
                Assert.Single(Host.Dialogs(Sub() result = globalErrortrap("Draw"), answer))
            End Try
            Assert.Equal(If(answer = "Retry", 0S, 1S), result)
        Next
    End Sub

End Class
