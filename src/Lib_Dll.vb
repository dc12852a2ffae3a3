Imports System.Math
Module Lib_Dll
    ''' <summary>
    ''' CalcSlopeAndIntercept uses this as the slope and intercept of a vertical line.
    ''' </summary>
    Public Const infinity As Double = 1.0E+38
    Public Const minus_infinity As Double = -1.0E+38
    Public Scale_MinX, Scale_MinY As Single, Scale_MaxX, Scale_MaxY As Single
    ''' <summary>
    ''' These are used by PRC and RPC. ZERO_Y measures bearings from the y (north) axis and ZERO_X
    ''' from the x axis; AD_CLOCK and AD_ANTI give the turning sense.
    ''' </summary>
    Public Const ZERO_X As Short = 0
    Public Const ZERO_Y As Short = 1
    Public Const AD_ANTI As Short = 1
    Public Const AD_CLOCK As Short = -1
    ''' <summary>
    ''' OKonly (0) doubles as zero or false in the flag logic below. True held in a Short is -1, so
    ''' flags there are 0 or -1.
    ''' </summary>
    Public Const OKonly As Short = 0
    Public Const OKCancel As Short = 1
    Public Const AbortRetryIgnore As Short = 2
    Public Const YesNoCancel As Short = 3
    Public Const YesNo As Short = 4
    Public Const RetryCancel As Short = 5
    Public Const CriticalMsg As Short = 16
    Public Const WarningQuery As Short = 32
    Public Const WarningMsg As Short = 48
    Public Const InfoMsg As Short = 64
    Public Const Button2Default As Short = 256
    Public Const Button3Default As Short = 512
    Public Const SystemModal As Short = 4096
    Public Const OKReturned As Short = 1
    Public Const CancelReturned As Short = 2
    Public Const AbortReturned As Short = 3
    Public Const RetryReturned As Short = 4
    Public Const IgnoreReturned As Short = 5
    Public Const YesReturned As Short = 6
    Public Const NoReturned As Short = 7
    Public g_inDesign As Boolean = False
    Structure DTM_Volume_Model
        Public X() As Double
        Public Y() As Double
        Public z() As Double
        Public zb() As Double 'base to calculate volume on
        Public numCoords As Long
        Public tri(,) As Long
        Public adj(,) As Long
        Public Con() As Integer
        Public layers() As Integer
        Public NumTris As Long
        Public xg As Double
        Public yg As Double
        Public minX, maxX, minY, maxY As Double
    End Structure
    ''' <summary>
    ''' Sets gr so that world coordinates fit pic with one scale for both axes, y pointing up unless
    ''' DrawingText is set. picTransformation returns the inverse, which maps pixels back to world
    ''' coordinates. Scale_MinX and the other Scale_ values keep the extent without the margin.
    ''' </summary>
    Sub setScaleOrig(ByVal gr As Graphics, ByVal pic As Object, _
        ByRef picTransformation As Drawing2D.Matrix, _
        ByVal left As Single, ByVal right As Single, _
        ByVal top As Single, ByVal bottom As Single, _
        Optional ByVal ApplyMargin As Boolean = True, _
        Optional ByVal DrawingText As Boolean = False, _
        Optional ByVal Edge As Double = 0.25)
        Dim N As Short
        Dim xmid, ymid As Single, deltaX, deltaY As Single
        Dim marginSize As Single

        marginSize = 0
        On Error GoTo trap
        Scale_MinX = left
        Scale_MinY = bottom
        Scale_MaxX = right
        Scale_MaxY = top
        gr.PageUnit = GraphicsUnit.Pixel
        If ApplyMargin Then 'add % margin around edge of drawing
            ' With ApplyMargin the margin is a tenth of the larger extent, and Edge is added
            ' either way. For 0 to 100 by 0 to 50 it is 10 + 0.25 = 10.25.
            marginSize = max(right - left, top - bottom) / 10
        End If
        marginSize = marginSize + Edge
        Dim DB_MinX, DB_MinY, DB_MaxX, DB_MaxY As Single
        DB_MinX = left - marginSize
        DB_MaxX = right + marginSize
        DB_MinY = bottom - marginSize
        DB_MaxY = top + marginSize
        gr.ResetTransform()
        'scale drawing to drawing area
        Dim scaleWidth, scalely As Single, Scale As Single
        scaleWidth = pic.Width / (DB_MaxX - DB_MinX)
        scalely = pic.height / (DB_MaxY - DB_MinY)
        ' The smaller factor is used so the whole padded extent fits. An 800 by 600 pixel area
        ' over 120.5 by 70.5 world units gives 6.64 and 8.51, so 6.64 is used.
        If scaleWidth > scalely Then
            Scale = scalely
        Else
            Scale = scaleWidth
        End If
        If Not DrawingText Then
            ' The negative y scale makes y point up. Both calls prepend, so a world point is first
            ' shifted by (-DB_MinX, -DB_MaxY) and then scaled, which puts the padded top-left
            ' corner at pixel (0, 0).
            gr.ScaleTransform(Scale, -Scale)
            gr.TranslateTransform(-DB_MinX, -DB_MaxY)
        Else
            gr.ScaleTransform(Scale, Scale)
            gr.TranslateTransform(DB_MinX, DB_MaxY)
        End If
        picTransformation = gr.Transform
        picTransformation.Invert()
        'to centre drawing in drawing area
        xmid = pic.Width / 2
        ymid = pic.Height / 2
        Dim p(0) As PointF, worldXmid, worldYmid As Single
        p(0) = New PointF(xmid, ymid)
        worldXmid = DB_MinX + Abs((DB_MaxX - DB_MinX) / 2)
        worldYmid = DB_MinY + Abs((DB_MaxY - DB_MinY) / 2)
        picTransformation.TransformPoints(p)
        deltaX = p(0).X - worldXmid
        deltaY = p(0).Y - worldYmid
        gr.TranslateTransform(deltaX, deltaY, Drawing2D.MatrixOrder.Prepend)

        ' This is recomputed after centring so that picTransformation matches the final transform.
        picTransformation = gr.Transform
        picTransformation.Invert()
        Exit Sub
trap:
        N = globalErrortrap("Set Scale")
        ' A result of 0 retries the failing statement, 1 continues after it, and 2 leaves the sub.
        Select Case N
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
        End Select
        On Error Resume Next
    End Sub
    Sub DrawAndFillTriangle(ByVal gr As Graphics, _
    ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, _
    ByVal Y2 As Double, ByVal X3 As Double, ByVal Y3 As Double, _
    ByVal TriColour As Color, ByVal fillColour As Color, ByVal fillIt As Short)

        Dim myPen As Pen = New Pen(TriColour, 0.01)
        Try
            ' Any nonzero fillIt fills. The fill is drawn first so the outline goes over it.
            If fillIt <> OKonly Then
                ' Point takes Integer coordinates, so the filled corners are rounded to whole
                ' units, while the outline uses the Single values.
                Dim p1 As New Point(X1, Y1)
                Dim p2 As New Point(X2, Y2)
                Dim p3 As New Point(X3, Y3)
                Dim TrianglePoints() As Point = {p1, p2, p3}
                Dim drFillMode As Drawing2D.FillMode = Drawing2D.FillMode.Winding
                Dim fillBrush As New SolidBrush(fillColour)
                gr.FillPolygon(fillBrush, TrianglePoints, drFillMode)
                fillBrush.Dispose()
            End If
            gr.DrawLine(myPen, CSng(X1), CSng(Y1), CSng(X2), CSng(Y2))
            gr.DrawLine(myPen, CSng(X2), CSng(Y2), CSng(X3), CSng(Y3))
            gr.DrawLine(myPen, CSng(X3), CSng(Y3), CSng(X1), CSng(Y1))
        Catch ex As Exception
            DisplayError(ex.Message, ex.TargetSite.Name, "")
        End Try
        myPen.Dispose()
    End Sub
    ''' <summary>
    ''' Draws every contour at multiples of interval between the lowest and highest Z, or records
    ''' them when SaveCoords is set. Tri(k, t) is the coordinate index of corner k of triangle t.
    ''' Adj(k, t) is the triangle across side k, which runs from corner k to corner k Mod 3 + 1, or
    ''' 0 on the outer edge. X, Y, Z, Con and doneTri are used from index 1.
    ''' </summary>
    Sub DrawContours(ByVal gr As Graphics, ByVal X() As Double, _
    ByVal Y() As Double, ByVal Z() As Double, _
    ByVal numCoords As Long, ByVal Tri(,) As Long, ByVal Adj(,) As Long, _
    ByVal Con() As Integer, ByVal numTris As Long, _
    ByVal interval As Double, ByVal colour As Color, ByVal anno As Short, _
    ByVal annoInt As Double, _
    Optional ByVal SaveCoords As Boolean = False, _
    Optional ByRef Coords(,) As Double = Nothing, _
    Optional ByRef NoLines As Integer = 0)

        'Con is an array which flags if a triangle is to be contoured
        Dim NoPoint, sideIndex, vertexNo, notAdj, nextNode, nextSide As Short
        Dim startVertex As Short
        Dim levelToContour, Nu As Double
        Dim reversed As Short
        Dim startNode, startSide, startTri As Short
        Dim annoFormat As String = ""
        Dim pnt, found As Short
        Dim ContourPen As Pen
        Dim n, nodeIndex, fnd, originTri As Short
        Dim maxZ, minZ As Double
        Dim AdjTri As Short
        Dim onNode(3) As Short
        Dim result As Short
        Dim onSide(3) As Short
        Dim curTriNum As Short
        Dim doneTri(numTris) As Short

        ContourPen = New Pen(colour, 0.01)
        On Error GoTo trap
        If SaveCoords Then
            ReDim Coords(5, 100)
            NoLines = 0
        End If
        If numTris = 0 Then Exit Sub 'check if triangles exist
        Dim firstX As Double = 0, firstY As Double = 0, firstZ As Double = 0
        Dim curX As Double = 0, curY As Double = 0, curZ As Double = 0
        Dim nextX As Double = 0, nextY As Double = 0, nextZ As Double = 0
        If anno Then
            annoFormat = "0."
            ' One decimal place is added for each digit of the fractional part of interval. For
            ' 0.25 the fraction goes 0.25, 0.5, 0, giving "0.00". A whole-number interval leaves
            ' "0.".
            Nu = interval - Int(interval)
            Do While Nu > 0
                annoFormat = annoFormat & "0"
                Nu = Nu * 10 : Nu = Nu - Int(Nu)
            Loop
        End If
        minZ = 1.0E+20
        maxZ = -1.0E+20
        For n = 1 To numCoords
            If Z(n) < minZ Then minZ = Z(n)
            If Z(n) > maxZ Then maxZ = Z(n)
        Next n
        ' Int rounds toward negative infinity, so this gives the lowest multiple of interval at or
        ' above minZ. For minZ 12.3 and interval 5, Int(2.46) = 2 gives 10, which is below 12.3,
        ' so the first level is 15. For minZ -3.2 and interval 1, the first level is -3.
        levelToContour = Int(minZ / interval) * interval
        If levelToContour < minZ Then levelToContour = levelToContour + interval
        Do While levelToContour <= maxZ
            For n = 1 To numTris
                ' Con entries act as 0 or -1 flags, and Not on an Integer is bitwise. A Con of 0
                ' gives -1 (done, so never used as a start), and -1 gives 0.
                doneTri(n) = Not Con(n)
            Next n
            For n = 1 To numTris
                If Not doneTri(n) Then
                    If contourGoesThroughTriangle(Z(Tri(1, n)), Z(Tri(2, n)), Z(Tri(3, n)), levelToContour, onNode(1), onNode(2), onNode(3), onSide(1), onSide(2), onSide(3)) Then
                        ' A triangle lying flat at this level has no single line through it. It is
                        ' skipped without being marked done.
                        If onNode(1) And onNode(2) And onNode(3) Then Continue For
                        doneTri(n) = True
                        'are there at least two points on the triangle on this contour?
                        If onNode(1) + onNode(2) + onNode(3) + onSide(1) + onSide(2) + onSide(3) < -1 Then
                            curTriNum = n
                            If onNode(1) Or onNode(2) Or onNode(3) Then
                                nodeIndex = 1
                                Do
                                    If onNode(nodeIndex) Then
                                        Exit Do
                                    End If
                                    nodeIndex = nodeIndex + 1
                                Loop While nodeIndex <= 3
                            Else
                                nodeIndex = 0
                                sideIndex = 1
                                Do
                                    If onSide(sideIndex) Then
                                        Exit Do
                                    End If
                                    sideIndex = sideIndex + 1
                                Loop While sideIndex <= 3
                            End If
                            startTri = curTriNum : startNode = nodeIndex : startSide = sideIndex

                            ' The start is a corner. When a second corner is also on the level,
                            ' the contour runs along that side, and the other on-level corner is
                            ' the next target. This loop relies on nextNode being 0 on entry.
                            If startNode > 0 And onNode(1) + onNode(2) + onNode(3) < -1 Then
                                fnd = startNode
                                Do While nextNode = 0
                                    fnd = fnd + 1
                                    If onNode(fnd) Then
                                        nextNode = fnd
                                    End If
                                Loop
                            Else
                                ' Otherwise a crossed side is looked for: from side 1 when
                                ' starting at a corner, or after startSide when starting on a
                                ' side.
                                If startNode > 0 Then
                                    fnd = 0
                                Else
                                    fnd = startSide
                                End If
                                Do While nextSide = 0 And fnd <= 3
                                    fnd = fnd + 1
                                    If onSide(fnd) Then
                                        nextSide = fnd
                                    End If
                                Loop
                            End If

                            If startNode > 0 Then
                                curX = X(Tri(startNode, curTriNum))
                                curY = Y(Tri(startNode, curTriNum))
                                curZ = Z(Tri(startNode, curTriNum))
                            Else
                                ' Side k runs from corner k to corner k Mod 3 + 1, so the ends of
                                ' side 3 are corners 3 and 1.
                                interpolateOntoLine(X(Tri(startSide, curTriNum)), Y(Tri(startSide, curTriNum)), Z(Tri(startSide, curTriNum)), X(Tri(startSide Mod 3 + 1, curTriNum)), Y(Tri(startSide Mod 3 + 1, curTriNum)), Z(Tri(startSide Mod 3 + 1, curTriNum)), levelToContour, curX, curY, NoPoint)
                                curZ = FNHeightOnLine(X(Tri(startSide, curTriNum)), Y(Tri(startSide, curTriNum)), Z(Tri(startSide, curTriNum)), X(Tri(startSide Mod 3 + 1, curTriNum)), Y(Tri(startSide Mod 3 + 1, curTriNum)), Z(Tri(startSide Mod 3 + 1, curTriNum)), curX, curY)
                            End If

                            firstX = curX : firstY = curY : firstZ = curZ
                            reversed = 0
                            Do While (nextNode > 0 Or nextSide > 0) And curTriNum > 0
                                doneTri(curTriNum) = True
                                If nextSide > 0 And nextSide <= 3 Then
                                    interpolateOntoLine(X(Tri(nextSide, curTriNum)), Y(Tri(nextSide, curTriNum)), Z(Tri(nextSide, curTriNum)), X(Tri(nextSide Mod 3 + 1, curTriNum)), Y(Tri(nextSide Mod 3 + 1, curTriNum)), Z(Tri(nextSide Mod 3 + 1, curTriNum)), levelToContour, nextX, nextY, NoPoint)
                                    nextZ = FNHeightOnLine(X(Tri(nextSide, curTriNum)), Y(Tri(nextSide, curTriNum)), Z(Tri(nextSide, curTriNum)), X(Tri(nextSide Mod 3 + 1, curTriNum)), Y(Tri(nextSide Mod 3 + 1, curTriNum)), Z(Tri(nextSide Mod 3 + 1, curTriNum)), nextX, nextY)
                                Else
                                    nextX = X(Tri(nextNode, curTriNum))
                                    nextY = Y(Tri(nextNode, curTriNum))
                                    nextZ = Z(Tri(nextNode, curTriNum))
                                End If
                                If Con(curTriNum) Then
                                    If SaveCoords Then
                                        NoLines = NoLines + 1
                                        If NoLines > UBound(Coords, 2) Then
                                            ' ReDim Preserve may change only the last dimension,
                                            ' so segments are stored one per column and the array
                                            ' grows 100 columns at a time.
                                            ReDim Preserve Coords(5, NoLines + 100)
                                        End If
                                        ' Rows 0 to 2 hold the start x, y and z, and rows 3 to 5
                                        ' hold the end. Column 0 stays unused because NoLines is
                                        ' counted up before it is written.
                                        Coords(0, NoLines) = curX : Coords(1, NoLines) = curY : Coords(2, NoLines) = curZ
                                        Coords(3, NoLines) = nextX : Coords(4, NoLines) = nextY : Coords(5, NoLines) = nextZ
                                    Else
                                        ' The pen width of 0.01 is measured after the Graphics
                                        ' transform, so it scales with the drawing.
                                        gr.DrawLine(ContourPen, CSng(curX), CSng(curY), CSng(nextX), CSng(nextY))
                                    End If
                                End If
                                curX = nextX : curY = nextY : curZ = nextZ
                                If (nextNode > 0 Or nextSide > 0) And curTriNum > 0 Then
                                    ' Arriving back within 0.001 of the first point in both x and
                                    ' y means the contour has closed. All three cursors are zeroed
                                    ' to leave the walk.
                                    If Abs(nextX - firstX) < 0.001 And Abs(nextY - firstY) < 0.001 Then
                                        nextNode = 0
                                        nextSide = 0
                                        curTriNum = 0
                                    Else
                                        If nextSide > 0 And nextSide < 4 Then
                                            ' This is the triangle across the exit side. A value
                                            ' of 0 means the side is on the outer edge, and the
                                            ' trace ends there, as it also does at a neighbour
                                            ' that is not contoured.
                                            AdjTri = Adj(nextSide, curTriNum)
                                            If AdjTri = 0 Then
                                                curTriNum = 0 : nextSide = 0 : nextNode = 0 : sideIndex = 0
                                            ElseIf Not Con(AdjTri) Then
                                                curTriNum = 0 : nextSide = 0 : nextNode = 0 : sideIndex = 0
                                            Else
                                                ' vertexNo receives the side of AdjTri that faces
                                                ' curTriNum.
                                                findSide32(Adj, AdjTri, curTriNum, vertexNo, notAdj)
                                                If notAdj Then
                                                    curTriNum = 0 : nextSide = 0 : nextNode = 0 : sideIndex = 0
                                                Else
                                                    curTriNum = AdjTri
                                                    result = contourGoesThroughTriangle(Z(Tri(1, curTriNum)), Z(Tri(2, curTriNum)), Z(Tri(3, curTriNum)), levelToContour, onNode(1), onNode(2), onNode(3), onSide(1), onSide(2), onSide(3))
                                                    If result Then
                                                        ' Side vertexNo of the new triangle is the one
                                                        ' shared with the previous triangle. It runs from
                                                        ' corner vertexNo to corner vertexNo Mod 3 + 1, so
                                                        ' the opposite corner is vertexNo - 1, with 0
                                                        ' wrapping to 3. For example, shared side 1 joins
                                                        ' corners 1 and 2 and leaves corner 3.
                                                        fnd = vertexNo - 1
                                                        If fnd = 0 Then
                                                            fnd = 3
                                                        End If
                                                        If onNode(fnd) Then
                                                            nextNode = fnd
                                                            nextSide = 0
                                                        Else
                                                            nextNode = 0
                                                            nextSide = 0
                                                            fnd = 0
                                                            Do While nextSide = 0 And fnd < 3
                                                                fnd = fnd + 1
                                                                ' The exit is the crossed side other than the one
                                                                ' just entered through.
                                                                If onSide(fnd) And vertexNo <> fnd Then
                                                                    nextSide = fnd
                                                                End If
                                                            Loop
                                                        End If
                                                    Else
                                                        curTriNum = 0 : nextSide = 0 : nextNode = 0 : sideIndex = 0
                                                    End If
                                                End If
                                            End If
                                        Else
                                            ' The contour has reached a corner, so the search
                                            ' turns round that corner through the neighbouring
                                            ' triangles until one carries the level away from it.
                                            ' startVertex is the coordinate index of that corner,
                                            ' and originTri ends the turn after a full circle.
                                            startVertex = Tri(nextNode, curTriNum)
                                            found = 0
                                            originTri = curTriNum
                                            Do
                                                AdjTri = Adj(nextNode, curTriNum)
                                                If AdjTri = 0 Then
                                                    curTriNum = 0 : nextSide = 0 : nextNode = 0
                                                ElseIf AdjTri = originTri Then
                                                    curTriNum = 0 : nextSide = 0 : nextNode = 0
                                                Else
                                                    findSide32(Adj, AdjTri, curTriNum, vertexNo, notAdj)
                                                    If notAdj Then
                                                        curTriNum = 0 : nextSide = 0 : nextNode = 0
                                                    Else
                                                        curTriNum = AdjTri
                                                        If contourGoesThroughTriangle(Z(Tri(1, curTriNum)), Z(Tri(2, curTriNum)), Z(Tri(3, curTriNum)), levelToContour, onNode(1), onNode(2), onNode(3), onSide(1), onSide(2), onSide(3)) Then
                                                            If onNode(1) And onNode(2) And onNode(3) Then
                                                                curTriNum = 0 : nextSide = 0 : nextNode = 0
                                                            ElseIf onNode(1) + onNode(2) + onNode(3) < -1 Then
                                                                fnd = 0
                                                                pnt = 0
                                                                Do
                                                                    fnd = fnd + 1
                                                                    If onNode(fnd) = -1 And Tri(fnd, curTriNum) <> startVertex Then
                                                                        pnt = -1
                                                                    End If
                                                                Loop While pnt = 0
                                                                If X(Tri(fnd, curTriNum)) <> nextX Or Y(Tri(fnd, curTriNum)) <> nextY Then
                                                                    nextNode = fnd
                                                                    nextSide = 0
                                                                    found = -1
                                                                End If
                                                            ElseIf onSide(1) Or onSide(2) Or onSide(3) Then
                                                                found = -1
                                                                nextNode = 0
                                                                nextSide = 0
                                                                fnd = 0
                                                                Do While nextSide = 0
                                                                    fnd = fnd + 1
                                                                    If onSide(fnd) Then
                                                                        nextSide = fnd
                                                                    End If
                                                                Loop
                                                            End If
                                                        End If
                                                        If Not found And curTriNum > 0 Then
                                                            ' No exit was found in this triangle, so nextNode
                                                            ' becomes the corner where the shared side ends.
                                                            ' With both triangles wound the same way, that is
                                                            ' the corner being turned round, and Adj(nextNode,
                                                            ' ...) on the next pass is the next side out of it.
                                                            nextNode = vertexNo Mod 3 + 1
                                                        End If
                                                    End If
                                                End If
                                            Loop Until found Or curTriNum = 0
                                        End If
                                    End If
                                End If
                                ' Reaching a triangle already traced at this level ends the walk,
                                ' which stops a contour from being traced round a second time.
                                If curTriNum > 0 Then
                                    If doneTri(curTriNum) Then
                                        curTriNum = 0 : nextSide = 0 : nextNode = 0
                                    End If
                                End If
                                If Not ((nextNode > 0 Or nextSide > 0) And curTriNum > 0) And Not reversed Then
                                    'some starts only give part of a contour - go back to
                                    'the starting triangle and trace the other way
                                    If Not (nextX = firstX And nextY = firstY) Then
                                        If startNode > 0 Then
                                            nextNode = startNode
                                            nextSide = 0
                                        Else
                                            nextSide = startSide
                                        End If
                                        curTriNum = startTri
                                        doneTri(curTriNum) = False
                                        ' reversed allows only one restart from the first triangle
                                        ' for each start.
                                        reversed = True
                                        curX = firstX
                                        curY = firstY
                                        curZ = firstZ
                                        ' The way back can only close where the first way
                                        ' stopped, so that point becomes the one to close on.
                                        firstX = nextX : firstY = nextY
                                    End If
                                End If
                            Loop
                        End If
                    Else
                        doneTri(n) = True
                    End If
                End If
            Next n
            levelToContour = levelToContour + interval
        Loop
        ContourPen.Dispose()
        Exit Sub
trap:
        MsgBox(Err.Description)
        ContourPen.Dispose()
    End Sub
    ''' <summary>
    ''' Returns -1 when the level touches the triangle and 0 otherwise. A corner is flagged only
    ''' when its height equals the level exactly, with no tolerance. A side is flagged only when
    ''' neither end is flagged and the ends lie strictly on opposite sides of the level: heights 10
    ''' and 12 at level 11 give (10 - 11) * (12 - 11) = -1, so the side is flagged.
    ''' </summary>
    Function contourGoesThroughTriangle(ByVal Node1Level As Double, _
        ByVal Node2Level As Double, ByVal Node3Level As Double, _
        ByVal LevelToContour As Double, ByRef node1 As Short, _
        ByRef node2 As Short, ByRef node3 As Short, _
        ByRef Side1 As Short, ByRef Side2 As Short, ByRef side3 As Short) As Short

        'This routine checks if the specified contour goes through this triangle.
        'IF IT DOES it returns true with the variables Node1, Node2 and Node3
        'list all the nodes on this triangle that touch or go through the contour.
        'ie node1=0 (if no), node1<>0 (if yes).  Node2 and Node3 operate in the same
        'manner.
        'The variables Side1, Side2 and Side3 refer to sides of the triangle and indicate
        ' if the contour goes through these (ie 0 = no, <> 0 = yes)
        'NOTE
        'if all six variables = 0 then the contour does not go through the triangle
        Dim firstCheck As Short
        Try
            node1 = OKonly : node2 = OKonly : node3 = OKonly : Side1 = OKonly
            Side2 = OKonly : side3 = OKonly
            ' When all corners are strictly below, or all strictly above, the level misses the
            ' triangle and every flag stays 0.
            If Node1Level < LevelToContour And Node2Level < LevelToContour _
            And Node3Level < LevelToContour Then
                firstCheck = True
            ElseIf Node1Level > LevelToContour And Node2Level > LevelToContour _
            And Node3Level > LevelToContour Then
                firstCheck = True
            Else
                If Node1Level = LevelToContour Then node1 = True
                If Node2Level = LevelToContour Then node2 = True
                If Node3Level = LevelToContour Then node3 = True
                If node1 = OKonly And node2 = OKonly Then
                    If (Node1Level - LevelToContour) * (Node2Level - _
                    LevelToContour) < 0 Then Side1 = True
                End If
                If node2 = OKonly And node3 = OKonly Then
                    If (Node2Level - LevelToContour) * (Node3Level - _
                    LevelToContour) < 0 Then Side2 = True
                End If
                If node3 = OKonly And node1 = OKonly Then
                    If (Node3Level - LevelToContour) * (Node1Level - _
                    LevelToContour) < 0 Then side3 = True
                End If
            End If
            If node1 Or node2 Or node3 Or Side1 Or Side2 _
            Or side3 Then contourGoesThroughTriangle = True : Exit Function
            contourGoesThroughTriangle = False
        Catch ex As Exception
            DisplayError(ex.Message, ex.TargetSite.Name, "")
        End Try
    End Function
    ''' <summary>
    ''' Walks from the given triangle toward X, Y. A positive FNonLine3 result for side t moves the
    ''' search into the neighbour across that side. triangle comes back as 0 when the walk crosses a
    ''' side with no neighbour, so 0 means the point lies outside the mesh.
    ''' </summary>
    Sub findTri32(ByRef X As Double, ByRef Y As Double, _
    ByRef e() As Double, ByRef n() As Double, ByRef tri(,) As Long, _
    ByRef adj(,) As Long, ByVal TriCount As Integer, ByRef triangle As Long, ByRef edge As Integer)
        'routine takes a point and searches for the triangle in which it exists
        ' must be supplied with a starting triangle - this may in fact be
        ' the correct one.
        ' edge returns the side of the triangle if the point lies on that side.

        Dim t As Short, d, t1, t2 As Integer, nextT As Short, res As Short, retried As Short
        edge = OKonly

        If TriCount <= 0 Then triangle = 0 : Exit Sub
        t = OKonly
        ' A start of 0, or one beyond TriCount, falls back to the last triangle.
        If triangle = 0 Or triangle > TriCount Then triangle = TriCount
        retried = OKonly
        d = OKonly
        Do
            t = t + 1
            nextT = (t Mod 3 + 1)
            t1 = tri(t, triangle)
            t2 = tri(nextT, triangle)
            res = FNonLine3(e(t1), n(t1), e(t2), n(t2), X, Y, 0.0001)
            If res > OKonly Then
                triangle = adj(t, triangle)
                d = d + 1
                t = OKonly
            ElseIf res = OKonly Then
                edge = t
                ' A point on the line of side t counts as inside only when it also lies within
                ' that side's bounding box, widened by 0.0001; otherwise the remaining sides are
                ' tested.
                If FNinBox2(e(t1), n(t1), e(t2), n(t2), X, Y, 0.0001) Then
                    t = 3
                End If
            End If
            ' More steps than there are triangles means the walk is circling. The search then
            ' scans from TriCount down to 1 and takes the first triangle with no side testing
            ' positive, or one whose side the point lies on.
            If t <> 3 And triangle <> OKonly And d > TriCount Then 'we don't want to search forever!
                t = OKonly : triangle = TriCount
                'then we'll have to search backwards from where we start
                Do
                    t = t + 1
                    nextT = (t Mod 3 + 1)
                    t1 = tri(t, triangle)
                    t2 = tri(nextT, triangle)
                    res = FNonLine3(e(t1), n(t1), e(t2), n(t2), X, Y, 0.0001)
                    If res > OKonly Then
                        triangle = triangle - 1
                        t = OKonly
                    ElseIf res = OKonly Then
                        edge = t
                        t = 3
                    End If
                Loop Until t = 3 Or triangle = OKonly
            End If
        Loop Until t = 3 Or triangle = OKonly
    End Sub
    Function FNdistance(ByVal XO As Double, ByVal YO As Double,
        ByVal X As Double, ByVal Y As Double) As Double
        'distance between two points
        Dim dX, dY As Double
        dX = X - XO
        dY = Y - YO
        FNdistance = Sqrt(dX * dX + dY * dY)
    End Function
    ''' <summary>
    ''' The tolerance is an absolute 0.001, and the result is -1 or 0.
    ''' </summary>
    Function FNequals(ByVal a As Double, ByVal b As Double) As Short
        'to compare two real numbers
        If Abs(a - b) < 0.001 Then FNequals = True Else FNequals = OKonly
    End Function
    Function FNEquals2(ByVal a As Double, ByVal b As Double, _
    ByVal tol As Double) As Short 'uses a specified tolerance
        If Abs(a - b) < tol Then FNEquals2 = True Else FNEquals2 = OKonly
    End Function
    Function FNonLine3(ByVal X1 As Double, ByVal Y1 As Double, _
        ByVal X2 As Double, ByVal Y2 As Double, ByVal X As Double, _
        ByVal Y As Double, ByVal tol As Double) As Short
        'to find if a point lies on a line.
        ' this function returns -1 if a point to be located
        'at x, y is left (toward the negative side) of the line segment
        ' 1 if on right
        ' and 0 if on the line within a tolerance given by tol

        Dim out#
        ' out is the cross product of (point - first end) and (second end - point), which equals
        ' the segment length times the point's distance from the line. Comparing it with tol * tol
        ' therefore allows a distance of tol * tol / length. With tol 0.0001 and a side of length
        ' 1, that is 1E-08.
        out = (X - X1) * (Y2 - Y) - (Y - Y1) * (X2 - X)
        If Abs(out) < tol * tol Then
            FNonLine3 = OKonly
        Else
            FNonLine3 = CType(System.Math.Sign(out), Short)
        End If
    End Function
    Sub SwapOverTriangles32(ByRef TriangleA As Long, ByRef TriangleB As Long, ByRef tri(,) As Long, _
                ByRef adj(,) As Long, ByRef Con() As Integer, ByRef X() As Double, ByRef Y() As Double, _
                    ByRef CommonPt1 As Long, ByRef CommonPt2 As Long, ByRef CommonPt3 As Long, ByRef CommonPt4 As Object, ByRef Ok As Boolean)

        'assume two triangle share a common side, based on a common 
        ' node number (with the same coordinates).  Therefore
        'this routine changes the triangle so that the other two
        'sides contact each other and the know common side is deleted.
        'NOTE - IF NO COMMON SIDE THEN ROUTINE STOPS
        'variables are 
        '             trianglea & triangleb - which are to be swapped
        '             tri() is the common triangle array in tritest
        '             adj() is the common adjacent array
        ' commonpt1 & 2 are the nodes that were share by triangles
        '             originally (1=nodeA,2=nodeB)
        ' commonpt 3  & 4 are the newly formed share nodes (3=triangle A
        '             node, 4 = triangleB node) for in between triangles
        ' These are returned upon completion for re-writing of triangles
        Dim tb, ta, a, b, e, c, f As Long
        Dim x1, y1, X2, Y2, X3, Y3, xx, yy As Double
        Dim nextt, next2 As Integer
        a = 0
        ta = OKonly
        Do While ta < 3 And a = OKonly
            ta = ta + 1
            If adj(ta, TriangleA) = TriangleB Then a = ta
        Loop
        nextt = (a Mod 3) + 1
        next2 = (nextt Mod 3) + 1
        b = OKonly
        tb = OKonly
        Do While tb < 3 And b = OKonly
            tb = tb + 1
            If adj(tb, TriangleB) = TriangleA Then b = tb
        Loop
        Dim x5, y5 As Double, n1, n2, n3, n4, n5, n6, n7, n8, n9 As Long
        'swaping triangles
        Dim next3 As Integer = (b Mod 3) + 1
        Dim next4 As Integer = (next3 Mod 3) + 1
        ' a and b stay 0 when the triangles do not list each other in adj, and then nothing is
        ' changed.
        If a > OKonly And b > OKonly Then
            'to ensure that this triangle actually has common sides
            x1 = X(tri(a, TriangleA))
            Y1 = Y(tri(a, TriangleA))
            X2 = X(tri(nextt, TriangleA))
            Y2 = Y(tri(nextt, TriangleA))
            X3 = X(tri(next2, TriangleA))
            Y3 = Y(tri(next2, TriangleA))
            x5 = X(tri(next4, TriangleB))
            y5 = Y(tri(next4, TriangleB))
            ' The shared side runs from corner a to corner nextt of TriangleA. X3, Y3 and x5, y5
            ' are the corners opposite that side in each triangle. The segment between them must
            ' cross the shared side inside both segments; otherwise the swapped triangles would
            ' overlap.
            InterSectLines(x1, y1, X2, Y2, X3, Y3, x5, y5, xx, yy, Ok)
            If Ok Then
                Ok = FNonLine2(x1, y1, X2, Y2, xx, yy, 0.0001) _
                And FNonLine2(X3, Y3, x5, y5, xx, yy, 0.0001)
            End If
            If Ok Then
                n1 = tri(a, TriangleA) : n2 = tri(next4, TriangleB)
                n3 = tri(next2, TriangleA) : n4 = adj(next3, _
                        TriangleB)
                n5 = TriangleB : n6 = adj(next2, TriangleA)
                n7 = tri(b, TriangleB) : n8 = tri(next2, _
                        TriangleA)
                n9 = tri(next4, TriangleB)
                e = adj(nextt, TriangleA)
                c = TriangleA : f = adj(next4, TriangleB)
                ' Side 2 of both rebuilt triangles is the new diagonal between the two former
                ' opposite corners, and adj(2, ...) of each points at the other triangle.
                ' TriangleA takes over the neighbours on side next3 of B and side next2 of A.
                ' TriangleB takes over those on side nextt of A and side next4 of B.
                SetUpTri32(X, Y, tri, adj, TriangleA, n1, n2, n3, n4, n5, n6)
                SetUpTri32(X, Y, tri, adj, TriangleB, n7, n8, n9, e, c, f)
                ' CommonPt1 is corner a of the old TriangleA and CommonPt2 is corner b of the old
                ' TriangleB; each is an end of the removed side. CommonPt3 and CommonPt4 are the
                ' ends of the new diagonal, and CommonPt3 is the corner that was opposite the
                ' shared side in TriangleB.
                CommonPt1 = tri(1, TriangleA) : CommonPt2 = tri(1, TriangleB)
                CommonPt3 = tri(2, TriangleA) : CommonPt4 = tri(2, TriangleB)
            Else
                MsgBox("Cannot Swap these triangles." & vbCrLf & _
                "To do so, would cause the triangles to overlap.")
            End If
        Else
            Ok = False
            MsgBox("Cannot Swap these triangles." & vbCrLf & _
            "They do not have a common side.")
        End If
    End Sub
    Private Sub findNode(ByRef Tri(,) As Long, _
        ByVal trinum As Long, ByVal apoint As Long, ByRef node As Long, ByRef noNode As Long)
        'find the node of a triangle containing a given point
        If trinum = 0 Then noNode = True : Exit Sub
        node = 0
        Do
            node = node + 1
        Loop Until Abs(Tri(trinum, node)) = apoint Or node = 3
        If Abs(Tri(trinum, node)) = apoint Then noNode = False Else noNode = True
    End Sub
    Sub findSide32(ByRef adj(,) As Long, ByRef TriNumA As Long, _
                ByRef TriNumB As Long, ByRef Side As Integer, ByRef notAdjacent As Integer)

        'searches for the side of triangle A which is adjacent to
        'triangle B.
        'side will automatically be equal to 3 if it is not found.
        'notAdjacent (the flag) will be true.

        notAdjacent = OKonly
        ' A TriNumA of 0 returns at once with notAdjacent 0 and Side unchanged, so callers must
        ' rule out 0 themselves.
        If TriNumA = OKonly Then Exit Sub
        Side = OKonly
        Do
            Side = Side + 1
        Loop Until adj(Side, TriNumA) = TriNumB Or Side = 3
        If adj(Side, TriNumA) = TriNumB Then notAdjacent = OKonly _
        Else notAdjacent = True
    End Sub
    ''' <summary>
    ''' This is the same test as a positive FNonLine3 result, but with no tolerance. It returns -1
    ''' when the cross product is positive and 0 otherwise, including for a point on the line.
    ''' </summary>
    Public Function FNrightOf(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal X As Double, ByVal Y As Double) As Short
        'returns true if the point x,y lies to the right of the line
        'from x1,y1 to x2,y2, otherwise false
        FNrightOf = CType((Y - Y1) * (X2 - X) < (X - X1) * (Y2 - Y), Short)
    End Function
    Public Function FNinBox2(ByVal fx1 As Double, ByVal fy1 As Double, _
      ByVal fx2 As Double, ByVal fy2 As Double, ByVal ix As Double, _
      ByVal iy As Double, ByVal tol As Double) As Short

        'to find if a point "	ix, iy	" is within the box formed by the
        'x, y coordinates of the two points (fx1, fy1 and fx2, fy2)
        Dim xlo As Double, xhi As Double
        Dim ylo As Double, yhi As Double
        Try
            If fx1 > fx2 Then
                xhi = fx1
                xlo = fx2
            Else
                xhi = fx2
                xlo = fx1
            End If
            If fy1 > fy2 Then
                yhi = fy1
                ylo = fy2
            Else
                yhi = fy2
                ylo = fy1
            End If
            ' The box is widened by tol on every side, so a point up to tol beyond either end
            ' still counts.
            FNinBox2 = ix >= xlo - tol And ix <= xhi + tol And _
                        (iy >= ylo - tol And iy <= yhi + tol)
        Catch ex As Exception
        End Try
    End Function
    Sub InterSectLines(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, _
                        ByRef X3 As Double, ByRef Y3 As Double, ByRef X4 As Double, ByRef Y4 As Double, ByRef IPX As Double, ByRef IPY As Double, ByRef Found As Short)
        ' Gives the intersection point of 2 lines defined by
        '   coordinate pairs (X1, Y1) (X2, Y2) and (x3, y3) (x4, y4)
        ' Found is true only if the intersection lies within both line segments.
        Dim M1, M2, C1, C2 As Double
        Call CalcSlopeAndIntercept(X1, Y1, X2, Y2, M1, C1)
        Call CalcSlopeAndIntercept(X3, Y3, X4, Y4, M2, C2)
        IPX = X1 : IPY = Y1
        ' Slopes larger than 1E+08 in size count as vertical, which matches the infinity slope
        ' returned by CalcSlopeAndIntercept. Equal slopes, or two vertical lines, give Found =
        ' False with IPX and IPY left at the first point.
        If M1 = M2 Or (Abs(M1) > 100000000 And Abs(M2) > 100000000) Then Found = False : Exit Sub
        If Abs(M1) > 100000000 Then        'Vertical Line L1
            IPX = X1 : IPY = M2 * IPX + C2
        ElseIf Abs(M2) > 100000000 Then   'Vertical Line L2
            IPX = X3 : IPY = M1 * IPX + C1
        Else
            'get the x coordinate
            IPX = (C2 - C1) / (M1 - M2)
            'substitute into one of the line equations to get the y coordinate
            IPY = M1 * IPX + C1
        End If
        ' FNinBox with False rejects a point within 0.0009 of either end, so a crossing at or very near a segment
        ' end is not counted as found.
        If FNinBox(X1, Y1, X2, Y2, IPX, IPY, False) And FNinBox(X3, Y3, X4, Y4, IPX, IPY, False) Then
            Found = True
        Else
            Found = False
        End If
    End Sub
    Sub SetUpTri32(ByRef X() As Double, ByRef Y() As Double, ByRef tri(,) As Long, ByRef adj(,) As Long, _
        ByVal triangle As Long, ByRef n1 As Long, ByRef n2 As Long, ByRef n3 As Long, ByRef adj1 As Long, _
        ByRef adj2 As Long, ByRef adj3 As Long)

        'this routine sets up a triangle in the tri array (e.g. triangle,n1 etc)
        'which is defined by the 3 nodes on that triangle (n1, n2, n3)
        'Each side of this triangle will have either an adjacent triangle (adj1,adj2, adj3)
        'or not (if it is part of the edge of the DTM - in which case adj(x)=0).
        'This routine also alters the adjacent triangles to correctly point to the new triangle
        Dim m As Integer, noNode As Integer

        tri(1, triangle) = n1 : tri(2, triangle) = n2 : tri(3, triangle) = n3
        adj(1, triangle) = adj1 : adj(2, triangle) = adj2 : adj(3, triangle) = adj3
        ' Each neighbour is updated on its side that starts at the far end of the shared side: n1
        ' for the neighbour across side 3, n2 across side 1 and n3 across side 2. With both
        ' triangles wound the same way, that is the side facing back. A neighbour of 0, or one
        ' that does not hold that corner, is left alone.
        findNode32(tri, adj3, n1, m, noNode)
        If Not noNode Then adj(m, adj3) = triangle
        findNode32(tri, adj1, n2, m, noNode)
        If Not noNode Then adj(m, adj1) = triangle
        findNode32(tri, adj2, n3, m, noNode)
        If Not noNode Then adj(m, adj2) = triangle
        Exit Sub
    End Sub
    Sub findNode32(ByRef tri(,) As Long, ByRef Trinum As Long, _
        ByRef apoint As Long, ByRef node As Integer, ByRef noNode As Integer)
        'find the node of a triangle containing a given point
        If Trinum = 0 Then noNode = True : Exit Sub
        node = 0
        Do
            node = node + 1
        Loop Until Abs(tri(node, Trinum)) = apoint Or node = 3
        ' noNode is 1 when the corner is not found and 0 when it is. A triangle number of 0 sets
        ' it to True (-1) and leaves node unchanged.
        noNode = Abs(CInt(tri(node, Trinum) <> apoint))
        Exit Sub
    End Sub
    Public Function FNonLine2(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal X As Double, ByVal Y As Double, ByVal tol As Double) As Short
        ' this function returns TRUE if a point to be located
        'at x, y is in line segment;.  False if not
        'line defined by x1,y1 and x2,y2
        Dim u As Double
        Dim D1, D2, D3, R2 As Double
        Try
            D3 = X - X1
            D1 = Y - Y1
            u = X2 - X1
            D2 = Y2 - Y1
            Dim UL As Double = FNdistance(X1, Y1, X2, Y2)

            ' The two products differ by the cross product, which is the segment length times the
            ' point's distance from the line. Scaling tol by UL makes tol act as a distance: with
            ' tol 0.0001 and a side 50 long, the products may differ by 0.005.
            If FNEquals2(D1 * (X2 - X), D3 * (Y2 - Y), tol * UL) Then
                ' A Double used as a condition is true when nonzero. This branch covers segments
                ' that are not vertical, and R1 is the fraction along x.
                If u Then
                    Dim R1 As Double = D3 / u
                    If D2 Then
                        FNonLine2 = R1 >= 0 And R1 <= 1 And R2 >= 0 And R2 <= 1 : Exit Function
                    Else
                        FNonLine2 = R1 >= 0 And R1 <= 1
                        Exit Function
                    End If
                Else
                    If D2 Then
                        ' For a vertical segment the fraction is taken along y.
                        R2 = D1 / D2 : FNonLine2 = R2 >= 0 And R2 <= 1
                        Exit Function
                    Else
                        ' A zero-length segment matches only a point exactly equal to its end.
                        FNonLine2 = X = X1 And Y = Y1 : Exit Function
                    End If
                End If
            Else
                Return False
            End If
        Catch ex As Exception

        End Try
    End Function
    Sub CalcSlopeAndIntercept(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByRef m As Double, ByRef c As Double)
        'given two points, this function calculates the linar equation
        'the two points define
        'm = slope of line
        'c = intercept
        'ie y = mx + c  (just like what you used to do in high school)
        If X1 = X2 And Y1 = Y2 Then
            ' A zero-length segment gets slope 0 and intercept Y1. A vertical one gets both values
            ' set to infinity (1E+38), which InterSectLines detects by size.
            m = 0 : c = Y1
        ElseIf X1 = X2 Then
            m = infinity : c = infinity
        Else
            ' For example, (0, 1) to (2, 5) gives m = 2 and c = 1.
            m = (Y1 - Y2) / (X1 - X2)
            c = Y1 - m * X1
        End If
    End Sub
    Function FNinBox(ByVal fx1 As Double, ByVal fy1 As Double, _
        ByVal fx2 As Double, ByVal fy2 As Double, ByVal ix As Double, _
        ByVal iy As Double, ByVal errOver As Short) As Short
        'to find if a point "	ix, iy	" is within the box formed by the
        'x, y coordinates of the two points (fx1, fy1 and fx2, fy2)

        Dim xlo As Double, xhi As Double, R As Short
        Dim ylo As Double, yhi As Double

        If fx1 > fx2 Then
            xhi = fx1
            xlo = fx2
        Else
            xhi = fx2
            xlo = fx1
        End If
        If fy1 > fy2 Then
            yhi = fy1
            ylo = fy2
        Else
            yhi = fy2
            ylo = fy1
        End If
        ' A nonzero errOver widens the box by 0.0009 on each side. Zero keeps the widened box but
        ' rejects a point within 0.0009 of either end in both x and y, so a vertical or
        ' horizontal segment still accepts a point between its ends.
        If errOver Then
            R = ix >= xlo - 0.0009 And ix <= xhi + 0.0009 And (iy >= ylo - 0.0009 And iy <= yhi + 0.0009)
        Else
            R = ix >= xlo - 0.0009 And ix <= xhi + 0.0009 And (iy >= ylo - 0.0009 And iy <= yhi + 0.0009) _
            And (Abs(ix - fx1) > 0.0009 Or Abs(iy - fy1) > 0.0009) And (Abs(ix - fx2) > 0.0009 Or Abs(iy - fy2) > 0.0009)
        End If
        FNinBox = R
    End Function
    Sub swap(ByRef a As String, ByRef b As String) 'string
        Dim t As String
        t = a : a = b : b = t
    End Sub 'string
    Sub swap(ByRef a As Double, ByRef b As Double)  'Double
        Dim t As Double
        t = a : a = b : b = t
    End Sub 'double
    Sub swap(ByRef a As Short, ByRef b As Short) 'integer
        Dim t As Short
        t = a : a = b : b = t
    End Sub
    Sub swap(ByRef a As Integer, ByRef b As Integer) 'integer
        Dim t As Integer
        t = a : a = b : b = t
    End Sub 'integers
    Sub swap(ByRef a As Single, ByRef b As Single) 'single
        Dim t As Single
        t = a : a = b : b = t
    End Sub 'single
    Sub swap(ByRef a As Long, ByRef b As Long) 'long
        Dim t As Long
        t = a : a = b : b = t
    End Sub
    Function max(ByVal a As Double, ByVal b As Double) As Double
        'returns maximum of a and b
        If a > b Then max = a Else max = b
    End Function 'of max
    Function min(ByVal a As Double, ByVal b As Double) As Double
        'returns minimum of a and b
        If a < b Then min = a Else min = b
    End Function
    ''' <summary>
    ''' brg is in radians. zeroAxis picks the axis bearings are measured from, and angleDirection
    ''' picks the turning sense. For ZERO_Y and AD_CLOCK the shift is E = Sin(brg) * dist and N =
    ''' Cos(brg) * dist, so a brg of PI / 2 with dist 10 moves 10 east. Quarter-turn bearings are
    ''' set exactly because Sin(PI) and Cos(PI / 2) return about 1E-16 rather than 0. Only bearings
    ''' exactly equal to those constants are caught.
    ''' </summary>
    Sub PRC(ByVal zeroAxis As Short, ByVal angleDirection As Short, ByVal east As Double, _
        ByVal north As Double, ByVal brg As Double, ByVal dist As Double, ByRef easta As Double, _
        ByRef northa As Double)

        'PRC converts polar coords to rect coords
        'Just does the reverse of RPC really except that the
        'bearing and distance are used to  calculate the shift in
        'the easting and northing.  This shift is then added to
        'the base easting and northing.
        Dim E, n As Double
        If zeroAxis = ZERO_Y Then
            If angleDirection = AD_CLOCK Then
                If brg = (PI / 2) Then
                    E = dist
                ElseIf brg = (3 * PI / 2) Then
                    E = -dist
                Else
                    E = Sin(brg) * dist
                End If
                'to cope with imprecision problem
                If brg = 0 Then
                    n = dist
                ElseIf brg = PI Then
                    n = -dist
                Else
                    n = Cos(brg) * dist
                End If
            Else
                If brg = (PI / 2) Then
                    E = -dist
                ElseIf brg = (3 * PI / 2) Then
                    E = dist
                Else
                    E = -Sin(brg) * dist
                End If
                'to cope with imprecision problem
                If brg = 0 Then
                    n = dist
                ElseIf brg = PI Then
                    n = -dist
                Else
                    n = Cos(brg) * dist
                End If
            End If
        Else 'angles set off x axis
            If angleDirection = AD_CLOCK Then
                If brg = 0 Then
                    E = dist
                ElseIf brg = PI Then
                    E = -dist
                Else
                    E = Cos(brg) * dist
                End If
                If brg = (PI / 2) Then
                    n = -dist
                ElseIf brg = (3 * PI / 2) Then
                    n = dist
                Else
                    n = -Sin(brg) * dist
                End If
            Else
                If brg = (0) Then E = dist _
                Else If (brg = PI) Then E = -dist _
                Else E = Cos(brg) * dist
                If (brg = (PI / 2)) Then n = dist _
                Else If (brg = (3 * PI / 2)) Then n = -dist _
                Else n = Sin(brg) * dist
            End If
        End If
        easta = east + E
        northa = north + n
    End Sub
    Sub interpolateOntoLine(ByVal X1 As Double, ByVal Y1 As Double, _
        ByVal z1 As Double, ByVal X2 As Double, ByVal Y2 As Double, _
        ByVal z2 As Double, ByVal Height As Double, ByRef X As Double, _
        ByRef Y As Double, ByRef NoPoint As Short)
        Dim difz, dif2 As Double, LL As Double
        Try
            NoPoint = OKonly
            ' NoPoint is -1, and X and Y are left untouched, when the ends are level or Height
            ' lies outside their range. A Height equal to one end is accepted.
            If z1 = z2 Or ((Height < z1) And (Height < z2)) _
            Or ((Height > z1) And (Height > z2)) Then NoPoint = -1 : Return
            LL = FNdistance(X1, Y1, X2, Y2)
            ' A zero-length side returns its first point.
            If LL = OKonly Then X = X1 : Y = Y1 : Return
            difz = Height - z1
            ' dif2 / LL reduces to (Height - z1) / (z2 - z1). From (0, 0, 10) to (10, 0, 20) at
            ' height 12.5 the fraction is 0.25, giving X 2.5 and Y 0.
            dif2 = difz / (z2 - z1) * LL
            X = dif2 / LL * (X2 - X1) + X1
            Y = dif2 / LL * (Y2 - Y1) + Y1
        Catch ex As Exception
            DisplayError(ex.Message, ex.TargetSite.Name, "")
        End Try
    End Sub
    Function FNHeightOnLine(ByVal X1 As Double, ByVal Y1 As Double, _
        ByVal z1 As Double, ByVal X2 As Double, ByVal Y2 As Double, _
        ByVal z2 As Double, ByVal X As Double, ByVal Y As Double) As Double

        'finds the height of a point X, Y on a line defined by X1, Y1, z1 and X2, Y2, z2
        Dim UL, D3, U1, Height As Double
        UL = FNdistance(X1, Y1, X2, Y2)
        D3 = FNdistance(X1, Y1, X, Y)
        If D3 = OKonly Then
            Height = z1
        ElseIf UL = OKonly Then
            Height = z1
        Else
            ' The height grows with the plan distance from the first end, which is never negative,
            ' so the point is assumed to lie on the segment. With ends at heights 10 and 20, ten
            ' apart, a point 2.5 from the first end gets 12.5.
            U1 = (z2 - z1) / UL
            Height = U1 * D3 + z1
        End If
        FNHeightOnLine = Height
    End Function
    Function LineThroughTri(ByVal TX1 As Double, ByVal TY1 As Double, _
        ByVal TX2 As Double, ByVal TY2 As Double, _
        ByVal TX3 As Double, ByVal TY3 As Double, _
        ByVal X1 As Double, ByVal Y1 As Double, _
        ByVal X2 As Double, ByVal Y2 As Double) As Boolean
        'does the line intersect a side of the triangle
        ' or lie within the triangle?
        Dim XC, YC, min_x, max_x As Double
        Dim min_y, max_y As Double
        'establish extremes
        min_x = min(X1, X2) : max_x = max(X1, X2)
        min_y = min(Y1, Y2) : max_y = max(Y1, Y2)
        'first check if the triangle is outside the line's extremes
        If TX1 < min_x And TX2 < min_x And TX3 < min_x Then ' Everything Left
            LineThroughTri = (0)
        ElseIf (TX1 > max_x And TX2 > max_x And TX3 > max_x) Then ' Everything Right
            LineThroughTri = (0)
        ElseIf TY1 < min_y And TY2 < min_y And TY3 < min_y Then 'Everything Below
            LineThroughTri = (0)
        ElseIf (TY1 > max_y And TY2 > max_y And TY3 > max_y) Then 'Everything Above
            LineThroughTri = (0)
        ElseIf IntersectTwoCoordLines(X1, Y1, X2, Y2, TX1, TY1, TX2, TY2, XC, _
        YC, 0) Then
            LineThroughTri = True
        ElseIf IntersectTwoCoordLines(X1, Y1, X2, Y2, TX2, TY2, _
        TX3, TY3, XC, YC, 0) Then
            LineThroughTri = True
        ElseIf IntersectTwoCoordLines(X1, Y1, X2, Y2, TX3, TY3, _
        TX1, TY1, XC, YC, 0) Then
            LineThroughTri = True
        ElseIf FNInTriangle(TX1, TY1, TX2, TY2, TX3, TY3, X1, Y1) Then
            LineThroughTri = True
        ElseIf FNInTriangle(TX1, TY1, TX2, TY2, TX3, TY3, X2, Y2) Then
            LineThroughTri = True
        Else
            LineThroughTri = False
        End If
    End Function
    Function IntersectTwoCoordLines(ByVal X1 As Double, ByVal Y1 As Double, _
    ByVal X2 As Double, ByVal Y2 As Double, ByVal X3 As Double, ByVal Y3 As Double, _
    ByVal x4 As Double, ByVal y4 As Double, ByRef IPX As Double, _
    ByRef IPY As Double, ByVal errOver As Short) As Short
        Dim brg1, dist1 As Double
        Dim brg2 As Double, dist2 As Double, r As Short
        ' Bearings are taken north-clockwise here because intersectTwoBrgLines reads them that
        ' way.
        Call RPC(ZERO_Y, AD_CLOCK, X1, Y1, X2, Y2, brg1, dist1)
        Call RPC(ZERO_Y, AD_CLOCK, X3, Y3, x4, y4, brg2, dist2)
        r = intersectTwoBrgLines(X1, Y1, brg1, X3, Y3, brg2, IPX, IPY)
        If r Then    'if ok
            ' True widens both boxes by 0.0009.
            If FNinBox(X1, Y1, X2, Y2, IPX, IPY, True) _
            And FNinBox(X3, Y3, x4, y4, IPX, IPY, True) Then
                IntersectTwoCoordLines = True
            Else
                IntersectTwoCoordLines = False
            End If
        Else 'is not ok - the lines are parallel
            IntersectTwoCoordLines = False
        End If
    End Function
    ''' <summary>
    ''' A point right of all three sides, or of none, counts as inside, so either winding works. A
    ''' point exactly on a side is not right of it. It therefore counts as inside a triangle whose
    ''' interior lies left of its sides, and outside one wound the other way.
    ''' </summary>
    Function FNInTriangle(ByVal TX1 As Double, ByVal TY1 As Double, ByVal TX2 As Double, ByVal TY2 As Double, ByVal TX3 As Double, ByVal TY3 As Double, ByVal X As Double, ByVal Y As Double) As Short
        Dim A, B, C As Short
        A = FNrightOf(TX1, TY1, TX2, TY2, X, Y)
        B = FNrightOf(TX2, TY2, TX3, TY3, X, Y)
        C = FNrightOf(TX3, TY3, TX1, TY1, X, Y)
        If A And B And C Then
            FNInTriangle = True
        ElseIf A Or B Or C Then
            FNInTriangle = OKonly
        Else
            FNInTriangle = True
        End If
    End Function
    ''' <summary>
    ''' Tan(brg) is read as the easting change per unit of northing, which is the ZERO_Y, AD_CLOCK
    ''' convention. northOffset is the northing offset of the crossing from the first point, found
    ''' by equating the eastings of both lines at that northing. Bearings whose tangents differ by
    ''' less than 0.001 count as parallel and return 1E+20 for both coordinates.
    ''' </summary>
    Function intersectTwoBrgLines(ByVal Eocc As Double, ByVal Nocc As Double, ByVal brg As Double, ByVal Eocc2 As Double, ByVal Nocc2 As Double, ByVal Brg2 As Double, ByRef IPX As Double, ByRef IPY As Double) As Short
        'intersection of two lines each given by a point and a bearing
        Dim eastOffset, northOffset As Double
        'calculate the intercept
        If Not FNequals(Tan(brg), Tan(Brg2)) Then
            northOffset = Eocc2 - Eocc - (Nocc2 - Nocc) * Tan(Brg2)
            northOffset = northOffset / (Tan(brg) - Tan(Brg2))
            eastOffset = northOffset * Tan(brg)
            IPX = eastOffset + Eocc
            IPY = northOffset + Nocc
            intersectTwoBrgLines = True
        Else
            'not able to be calculated - the lines are parallel
            IPX = 1.0E+20
            IPY = 1.0E+20
            intersectTwoBrgLines = False
        End If
    End Function
    ''' <summary>
    ''' Returns the bearing in radians and the straight distance. For ZERO_Y and AD_CLOCK (north,
    ''' clockwise) the bearing lies from 0 up to 2 * PI. A shift of 1 east and 1 south gives
    ''' Atan(-1) - PI = -3.93, which gains 2 * PI to become 2.36, or 135 degrees. Coincident points
    ''' give distance 0 and the bearing of the Dn = 0 case.
    ''' </summary>
    Sub RPC(ByVal zeroAxis As Short, ByVal angleDirection As Short, _
        ByVal Eocc As Double, ByVal Nocc As Double, ByVal Er As Double, ByVal Nr As Double, _
        ByRef brg As Double, ByRef dist As Double)
        'RECTO POLAR CONVERSION
        'converts rectangular coordinate  to polar.
        Dim DE As Double = Er - Eocc
        Dim Dn As Double = Nr - Nocc
        If zeroAxis = ZERO_Y Then
            If angleDirection = AD_CLOCK Then
                If Dn = OKonly And DE >= OKonly Then
                    brg = PI / 2 'fixes div by 0 error
                ElseIf Dn = OKonly And DE < OKonly Then
                    brg = 3 * PI / 2
                Else
                    brg = Atan(DE / Dn) - PI
                    If Dn > OKonly Then brg = brg + PI
                    If brg < OKonly Then brg = brg + 2 * PI
                End If
            Else
                If Dn = OKonly And DE >= OKonly Then
                    brg = (3 * PI / 2)
                ElseIf Dn = OKonly And DE < OKonly Then
                    brg = PI / 2
                Else
                    brg = -Atan(DE / Dn) - 2 * PI
                    If Dn < OKonly Then brg = brg + PI
                    If brg < OKonly Then brg = brg + 2 * PI
                End If
            End If
        Else
            If angleDirection = AD_CLOCK Then
                If DE = OKonly And Dn >= OKonly Then
                    brg = 3 * PI / 2
                ElseIf DE = OKonly And Dn < OKonly Then
                    brg = PI / 2
                Else
                    brg = -Atan(Dn / DE)
                    If DE < OKonly Then brg = brg + PI
                    If brg < OKonly Then brg = brg + 2 * PI
                End If
            Else
                If DE = OKonly And Dn >= OKonly Then
                    brg = (PI / 2)
                ElseIf DE = OKonly And Dn < OKonly Then
                    brg = 3 * PI / 2
                Else
                    brg = Atan(Dn / DE) - PI
                    If DE > OKonly Then brg = brg + PI
                    If brg < OKonly Then brg = brg + 2 * PI
                End If
            End If
        End If
        dist = Sqrt(((Er - Eocc) ^ 2) + ((Nr - Nocc) ^ 2))
    End Sub
End Module
