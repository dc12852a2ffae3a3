''' <summary>
''' A user control that shows a triangulated model in a picture box and lets the user hide or
''' restore triangles crossed by a drawn line, swap two clicked triangles, and zoom, pan or scale
''' the view. ModelToEdit loads the arrays, and every redraw goes through ReDrawVol, which renders
''' Draw into an off-screen bitmap that pic_Paint copies to the screen. The mouse handlers share the
''' drawing extents and the matrix trans that is handed to setScaleOrig on each draw. They use trans
''' to turn pixel points into model units, then change the extents or the model and redraw. The
''' active tool is held in editMode and changed only through SetMode, which also clears
''' half-finished actions and raises MessageChange.
''' </summary>
Public Class TriEdit

#Region "Variables"

    ''' <summary>
    ''' Holds the coordinate arrays, the triangle vertex table tri, adjacency, the Con draw flags
    ''' and layers that the handlers read and edit; Clear sets it to Nothing.
    ''' </summary>
    Dim model As New DTM_Volume_Model

    ''' <summary>
    ''' Maps picture-box pixels to model grid units. Handlers check it for Nothing before most uses,
    ''' because it has no value until a draw has passed it to setScaleOrig.
    ''' </summary>
    Dim trans As System.Drawing.Drawing2D.Matrix

    Private DontDraw As Boolean       'to block the punch paint event

    ''' <summary>
    ''' First triangle chosen in swap mode, where 0 means none yet; SetMode and every finished swap
    ''' attempt reset it to 0.
    ''' </summary>
    Dim tri1 As Long
    Dim tri2 As Long



    ''' <summary>
    ''' Colours used by Draw for triangle fill and contours; the properties below only store them,
    ''' so a change shows at the next redraw.
    ''' </summary>
    Dim triColour As Color = Color.DarkGreen
    Dim conColour As Color = Color.Brown
    Dim drawCon As Boolean = False

    ''' <summary>
    ''' Set from all coordinates when Draw is called with Extents, otherwise moved by the zoom,
    ''' realtime and pan handlers; each draw fits the view to them.
    ''' </summary>
    Dim minDrawX As Double        'extents of the drawing
    Dim maxDrawX As Double
    Dim minDrawY As Double
    Dim maxDrawY As Double

    ''' <summary>
    ''' The bitmap holds the last finished drawing and is copied to the screen by pic_Paint and by
    ''' the delete rubber line; the Graphics draws into the bitmap being built and is kept until the
    ''' next ReDrawVol disposes it.
    ''' </summary>
    Dim m_BufferBitmap As Bitmap
    Dim m_BufferGraphics As Graphics

    ''' <summary>
    ''' In pan mode these hold the pixel position of the mouse down, used on mouse up to measure the
    ''' drag.
    ''' </summary>
    Dim zoomX As Single
    Dim zoomY As Single                 'start of drawing new zoom in rect
    Dim pX1 As Single                   'current mouse point in pic coords
    Dim pY1 As Single

    ''' <summary>
    ''' Set on every mouse down in model units; pan uses it as the grabbed point the view follows.
    ''' </summary>
    Dim Start_X As Single                   'when deleting triangles this holds startX,y
    Dim Start_Y As Single

    ''' <summary>
    ''' Model-unit position of the latest mouse move, also reported through TrackChange.
    ''' </summary>
    Dim End_X As Single                     'when deleting triangles this holds end X,Y
    Dim End_Y As Single

    Dim Zooming As Boolean = False



    Dim lastMoveX As Single
    Dim lastMoveY As Single             'distance mouse moved last

    ''' <summary>
    ''' Pixel drag distance worked out on a pan mouse up, with X clamped to plus or minus 32000.
    ''' </summary>
    Dim MoveX As Single
    Dim MoveY As Single
    ''' <summary>
    ''' Pixel Y of the last realtime scaling step; each move compares the cursor against it to
    ''' choose zooming in or out.
    ''' </summary>
    Dim realtimeY As Single

    Const panGearRatio As Short = 1
    Const panEvery As Short = 2
    ''' <summary>
    ''' Number of mouse moves to skip before panning starts; mouse down sets it to 0, so the first
    ''' move already pans.
    ''' </summary>
    Dim dontPanWhileMoving As Short
    ''' <summary>
    ''' In delete and undelete mode, True between the first and second mouse up, while the rubber
    ''' line is shown.
    ''' </summary>
    Dim MouseDownOnPic As Boolean

    ''' <summary>
    ''' Pixel position of the first click of a delete or undelete line, the fixed end of the rubber
    ''' line.
    ''' </summary>
    Dim changeX As Single               'when changing multiple triangles this stores mouse down point
    Dim changeY As Single

    ''' <summary>
    ''' Created only when zoom mode is entered from another mode and disposed by SetMode when zoom
    ''' mode is left.
    ''' </summary>
    Dim zoomer As ZoomWindow        'to zoom by rectangle

    Dim editMode As EDIT_MODE                   'the editing mode

    ''' <summary>
    ''' SetMode ties each value to the checked state of one toolbar button.
    ''' </summary>
    Private Enum EDIT_MODE
        MODE_SELECT = 0
        MODE_DELETE = 1
        MODE_UNDELETE = 2
        MODE_SWAP = 3
        MODE_ZOOM = 4
        MODE_REALTIME = 5
        MODE_PAN = 6
    End Enum

#End Region

    Public Delegate Sub MessageChanged(ByVal Message As String)
    ''' <summary>
    ''' TrackChange carries the cursor position in model units as text with three decimals;
    ''' MessageChange carries the prompt for the current mode.
    ''' </summary>
    Public Delegate Sub TrackingChanged(ByVal e_Label As String, ByVal n_Label As String)

    Public Event TrackChange As TrackingChanged
    Public Event MessageChange As MessageChanged

#Region "Events"

    ''' <summary>
    ''' Entering the control or getting focus redraws with the current extents and does not refit
    ''' the view.
    ''' </summary>
    Private Sub TriEdit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Me.ReDrawVol()
    End Sub

    Private Sub TriEdit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.ReDrawVol()
    End Sub

    ''' <summary>
    ''' Drops the model reference and redraws, asking Draw to recompute the extents.
    ''' </summary>
    Public Sub Clear()
        model = Nothing
        ReDrawVol(True)
    End Sub

    ''' <summary>
    ''' Hands back the model typed as Object, so callers must cast it to use its members.
    ''' </summary>
    Public Function Return_Model() As Object
        Return model
    End Function

    ''' <summary>
    ''' Arrays are stored by reference, so Con and layers edits made by this control show in the
    ''' caller's arrays. Indexing starts at 1: tri(k, i) for k = 1 to 3 gives vertex indices of
    ''' triangle i into X and Y. The final redraw fits the view to all coordinates.
    ''' </summary>
    Public Sub ModelToEdit(ByVal X() As Double, ByVal Y() As Double, ByVal Z() As Double, ByVal zb() As Double, ByVal numCoords As Long, ByVal tri(,) As Long, ByVal adj(,) As Long, ByVal Con() As Integer, ByVal layers() As Integer, ByVal NumTris As Long, ByVal xg As Double, ByVal yg As Double, ByVal minX As Double, ByVal maxX As Double, ByVal minY As Double, ByVal maxY As Double)


        model.adj = adj
        model.Con = Con
        model.layers = layers
        model.minX = minX
        model.maxX = maxX
        model.minY = minY
        model.maxY = maxY
        model.numCoords = numCoords
        model.NumTris = NumTris
        model.tri = tri
        model.X = X
        model.Y = Y
        model.z = Z
        model.xg = xg
        model.yg = yg
        model.zb = zb
        ReDrawVol(True)

    End Sub

    Public Property triangleColour() As Color

        Get
            Return triColour
        End Get
        Set(ByVal value As Color)
            triColour = value
        End Set
    End Property

    Public Property contourColour() As Color

        Get
            Return conColour
        End Get
        Set(ByVal value As Color)
            conColour = value
        End Set
    End Property

    Public Property drawTheContours() As Boolean
        Get
            Return drawCon
        End Get
        Set(ByVal value As Boolean)
            drawCon = value
        End Set
    End Property

    ''' <summary>
    ''' Repainting the control refreshes the picture box, which raises pic_Paint to copy the buffer.
    ''' </summary>
    Private Sub TriEdit_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        pic.Refresh()

    End Sub

    ''' <summary>
    ''' The picture box takes the full width and the height less 85 pixels; the guards skip this
    ''' below 101 pixels wide or 151 high. The picture box resize then triggers a redraw.
    ''' </summary>
    Private Sub TriEdit_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Width > 100 Then
            pic.Left = 0
            pic.Width = Me.Width
        End If

        If Me.Height > 150 Then
            pic.Height = Me.Height - 85
        End If

    End Sub

    ''' <summary>
    ''' Clears the canvas, optionally refits the extents to all coordinates, fits the scale to the
    ''' extents, then fills each active triangle and draws contours if asked. Any exception is shown
    ''' in a message box and not passed to the caller, so a failed draw leaves a partly drawn
    ''' buffer. Example: X values 5, 2, 9 give minDrawX 2 and maxDrawX 9.
    ''' </summary>
    Private Sub Draw(ByVal gr As Graphics, Optional ByVal Extents As Boolean = False)         'create triangle bitmap and fill with model

        Try
            gr.Clear(Color.White)       'fill in the whole canvas


            If Extents Then
                minDrawX = infinity
                minDrawY = infinity
                maxDrawX = minus_infinity
                maxDrawY = minus_infinity
                ' The coordinate arrays start at index 1. The infinity starting values are replaced
                ' by the first coordinate.
                For i = 1 To model.numCoords            'get drawing extents
                    If model.X(i) < minDrawX Then minDrawX = model.X(i)
                    If model.X(i) > maxDrawX Then maxDrawX = model.X(i)

                    If model.Y(i) < minDrawY Then minDrawY = model.Y(i)
                    If model.Y(i) > maxDrawY Then maxDrawY = model.Y(i)

                Next
            End If


            ' The view is refitted to the extents on every draw, so changing minDraw and maxDraw
            ' and redrawing is how zoom, pan and realtime scaling work; note the Y extents go in
            ' max first.
            setScaleOrig(gr, pic, trans, minDrawX, maxDrawX, maxDrawY, minDrawY, True, False, 0.25)

            For i = 1 To model.NumTris                         'now draw triangles

                ' Any nonzero Con value counts as True. Deleting sets Con to 0, which hides the
                ' triangle; undeleting sets -1, which shows it again.
                If model.Con(i) Then                     'active
                    DrawAndFillTriangle(gr, model.X(model.tri(1, i)), model.Y(model.tri(1, i)), model.X(model.tri(2, i)), model.Y(model.tri(2, i)), model.X(model.tri(3, i)), model.Y(model.tri(3, i)), triColour, triColour, 0)
                End If

            Next

            If drawCon Then
                ' Contours get the same Con flags, together with the z values and the adjacency
                ' table.
                DrawContours(gr, model.X, model.Y, model.z, model.numCoords, model.tri, model.adj, model.Con, model.NumTris, 0.5, conColour, 0, 0, False, Nothing, 0)
            End If

        Catch ex As Exception

            MsgBox(ex.Message, , My.Resources.EC_EDIT_ERR)

        End Try

    End Sub


    ''' <summary>
    ''' Records per-mode start positions in pixels, then converts the point to model units for
    ''' Start_X and Start_Y. In swap mode it also finds the triangle under the cursor.
    ''' </summary>
    Private Sub pic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic.MouseDown

        Dim P(0) As PointF


        P(0) = New PointF(e.X, e.Y)

        ' Zoom mode does nothing here; the zoom window tracks the rectangle in the move and up
        ' handlers.
        If e.Button = Windows.Forms.MouseButtons.Left And Me.editMode = TriEdit.EDIT_MODE.MODE_ZOOM Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Left And editMode = TriEdit.EDIT_MODE.MODE_REALTIME Then
            realtimeY = P(0).Y
        ElseIf (e.Button = Windows.Forms.MouseButtons.Left Or e.Button = Windows.Forms.MouseButtons.Middle) And editMode = TriEdit.EDIT_MODE.MODE_PAN Then
            zoomX = P(0).X                 'mouse down on picture
            zoomY = P(0).Y
            lastMoveX = 0
            lastMoveY = 0           'distance mouse moved last
            dontPanWhileMoving = 0
        End If


        ' TransformPoints overwrites P in place, so the pixel values have to be read before this
        ' point.
        If trans IsNot Nothing Then                 'set the scale first
            trans.TransformPoints(P)                                   'transform the point pixels to grid units to get x,y
            Start_X = P(0).X                        'deleting triangles, this is the start of the line
            Start_Y = P(0).Y

            Dim X As Double = P(0).X        'get the mouse point in x,y coords
            Dim Y As Double = P(0).Y
            If editMode = TriEdit.EDIT_MODE.MODE_SWAP Then              'swapping 2 triangles
                Dim tri As Long
                Dim ListIndex As Integer
                Call findTri32(X, Y, model.X, model.Y, model.tri, model.adj, model.NumTris, tri, ListIndex)     'find the first triangle clicked by the mouse

                ' A found triangle comes back as a positive number; otherwise tri1 keeps its
                ' value, which SetMode or the last swap left at 0.
                If tri > 0 Then
                    tri1 = tri
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Reports the cursor position, then does the work of the mode: zoom rectangle tracking,
    ''' realtime scaling, panning, or the rubber line for delete and undelete.
    ''' </summary>
    Private Sub pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic.MouseMove

        Dim P(0) As PointF


        P(0) = New PointF(e.X, e.Y)
        Dim g As Graphics                          'for the delete line

        pX1 = P(0).X            'pic x
        pY1 = P(0).Y

        If trans IsNot Nothing Then                    'draw cursor pos
            trans.TransformPoints(P)                                   'transform the point pixels to grid units to get x,y
            End_X = P(0).X
            End_Y = P(0).Y
            ' Example: 12.3456 is sent as "12.346".
            RaiseEvent TrackChange(End_X.ToString("0.000"), End_Y.ToString("0.000"))

        End If

        If editMode = TriEdit.EDIT_MODE.MODE_ZOOM Then                  'zoom in using rectangle
            If zoomer IsNot Nothing Then
                zoomer.MouseMove(pic, e)
            End If
        ElseIf (e.Button = Windows.Forms.MouseButtons.Left Or e.Button = Windows.Forms.MouseButtons.Middle) And (editMode = TriEdit.EDIT_MODE.MODE_PAN Or editMode = TriEdit.EDIT_MODE.MODE_REALTIME) Then


            ' A nonzero count counts as True and uses up one move without panning.
            If dontPanWhileMoving Then                      'reduce the size of the pan so mouse up doesnt move picture too far
                dontPanWhileMoving = dontPanWhileMoving - 1 'after the mouse down 
            ElseIf editMode = TriEdit.EDIT_MODE.MODE_REALTIME Then
                ' Realtime mode scales the extents about their centre by one step for each move
                ' event, whatever the distance moved. Moving down gives 0.9 and shows a smaller
                ' area; moving up gives 1.1. Example: X extents 0 to 100 moving down become 5 to
                ' 95.
                Dim midX As Double = minDrawX + ((maxDrawX - minDrawX) / 2)
                Dim midY As Double = minDrawY + ((maxDrawY - minDrawY) / 2)
                Dim drawScale As Double
                If pY1 > realtimeY Then
                    drawScale = 0.9
                ElseIf pY1 < realtimeY Then
                    drawScale = 1.1
                Else
                    ' No vertical movement gives 0, which skips the redraw.
                    drawScale = 0
                End If

                If drawScale <> 0 Then
                    Dim halfW As Double = ((maxDrawX - minDrawX) * drawScale) / 2
                    Dim halfH As Double = ((maxDrawY - minDrawY) * drawScale) / 2
                    minDrawX = midX - halfW
                    minDrawY = midY - halfH
                    maxDrawX = midX + halfW
                    maxDrawY = midY + halfH

                    ' Keeps min no greater than max before redrawing.
                    If minDrawY > maxDrawY Then swap(minDrawY, maxDrawY)
                    If minDrawX > maxDrawX Then swap(minDrawX, maxDrawX)

                    Me.ReDrawVol()
                End If

                ' The next step compares against this position, so each move is measured from the
                ' one before.
                realtimeY = pY1

            Else                                            'pan
                If trans IsNot Nothing Then
                    trans.TransformPoints(P)                                   'transform the point pixels to grid units to get x,y
                End If

                Dim dX As Double
                Dim dY As Double
                ' Shifts the extents by minus the drag in model units, so the view moves the same
                ' model distance as the mouse. Example: grabbed at x = 50 and moved to 55 gives dX
                ' = -5, and the grabbed point is drawn under the cursor again.
                dX = -(End_X - Start_X)     ' current point - mouse down point
                dY = -(End_Y - Start_Y)

                minDrawX = minDrawX + dX
                maxDrawX = maxDrawX + dX
                minDrawY = minDrawY + dY
                maxDrawY = maxDrawY + dY
                Me.ReDrawVol()              'redraw the image
            End If

        ElseIf trans IsNot Nothing AndAlso (editMode = TriEdit.EDIT_MODE.MODE_DELETE Or editMode = TriEdit.EDIT_MODE.MODE_UNDELETE) Then     'then we are deleting
            ' Restores the clean buffer to erase the old line, then draws the new one in pixels
            ' from the first click to the cursor.
            If Me.MouseDownOnPic Then
                g = pic.CreateGraphics
                g.DrawImage(m_BufferBitmap, 0, 0)
                g.Dispose()

                g = pic.CreateGraphics
                Dim linePen As New Pen(Color.Blue, 0.01)
                g.DrawLine(linePen, changeX, changeY, e.X, e.Y)
                linePen.Dispose()
                g.Dispose()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Finishes the action of the mode: applies a zoom rectangle, measures a pan, completes a swap,
    ''' or takes a click of a delete or undelete line.
    ''' </summary>
    Private Sub pic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic.MouseUp


        Dim P(0) As PointF


        P(0) = New PointF(e.X, e.Y)

        If e.Button = Windows.Forms.MouseButtons.Left And editMode = TriEdit.EDIT_MODE.MODE_ZOOM Then
            If zoomer IsNot Nothing Then
                ' The zoom window gets the buffer; when its mousedown is False the rectangle is
                ' complete, and its pixel corners are converted to model units.
                zoomer.MouseUp(pic, e, m_BufferBitmap)
                With zoomer
                    If Not .mousedown Then                                          'get the X1,Y1 in pixels 
                        'need to get these in grid units too

                        P(0).X = .X1         'then get x1,y1 in grid units, model coords in grid units
                        P(0).Y = .Y1
                        trans.TransformPoints(P)
                        Dim P2(0) As PointF
                        P2(0) = New PointF(.X2, .Y2)
                        trans.TransformPoints(P2)

                        ' Min and max make any drag direction work. Example: corners mapping to x
                        ' = 40 and x = 10 give extents 10 to 40.
                        minDrawX = min(P(0).X, P2(0).X)
                        maxDrawX = max(P(0).X, P2(0).X)
                        minDrawY = min(P(0).Y, P2(0).Y)
                        maxDrawY = max(P(0).Y, P2(0).Y)


                    End If
                End With
                ' Redraws on every left mouse up in zoom mode, whether or not a rectangle was
                ' finished.
                ReDrawVol()
            End If
        ElseIf (e.Button = Windows.Forms.MouseButtons.Left Or e.Button = Windows.Forms.MouseButtons.Middle) And editMode = TriEdit.EDIT_MODE.MODE_PAN Then
            ' Pixel drag divided by the gear ratio, with X negated and Y not. Example: down at x =
            ' 100 and up at 160 gives MoveX = -60.
            MoveX = -(Me.pX1 - zoomX) / panGearRatio
            MoveY = (Me.pY1 - zoomY) / panGearRatio
            lastMoveX = MoveX
            If MoveX < -32000 Then
                MoveX = -32000
            ElseIf MoveX > 32000 Then
                MoveX = 32000
            End If

        Else
            Dim X As Double
            Dim Y As Double
            trans.TransformPoints(P)                                   'transform the point pixels to grid units to get x,y
            X = P(0).X
            Y = P(0).Y
            If editMode = TriEdit.EDIT_MODE.MODE_SWAP Then

                ' A swap needs the triangle from mouse down and a different triangle under the
                ' release point. tri1 is cleared after each attempt, so the next swap needs a new
                ' press.
                If tri1 > 0 Then
                    Dim tri As Long
                    Dim ListIndex As Integer
                    Call findTri32(X, Y, model.X, model.Y, model.tri, model.adj, model.NumTris, tri, ListIndex)     'find the second triangle clicked by the mouse

                    If tri > 0 And tri1 <> tri Then
                        Dim res1 As Long
                        Dim res2 As Long
                        Dim res3 As Long
                        Dim res4 As Long
                        Dim swapped As Integer
                        Call SwapOverTriangles32(tri1, tri, model.tri, model.adj, model.Con, model.X, model.Y, res1, res2, res3, res4, swapped)
                        tri1 = 0
                        ' Redraws only when the swap routine reports a change by setting swapped
                        ' to nonzero.
                        If swapped Then
                            ReDrawVol()
                        End If

                    End If
                End If


            ElseIf editMode = TriEdit.EDIT_MODE.MODE_DELETE Or editMode = TriEdit.EDIT_MODE.MODE_UNDELETE Then

                ' A line takes two mouse ups. The first stores its pixel point. The second
                ' converts both ends to model units and changes every triangle the line crosses.
                If Not MouseDownOnPic Then              'if mouse is not down yet then set the editing start point
                    MouseDownOnPic = True       'when mouse goes down after deleting first triangle
                    changeX = e.X
                    changeY = e.Y
                Else
                    MouseDownOnPic = False          'this is the 2nd mouse up here

                    Dim v() As PointF = New PointF() {New PointF(e.X, e.Y)}
                    Dim v2() As PointF = New PointF() {New PointF(changeX, changeY)}

                    trans.TransformPoints(v)
                    trans.TransformPoints(v2)
                    ' Delete uses layer 0, so Con becomes 0 and the triangle is hidden; undelete
                    ' uses layer 1, so Con becomes -1 and the triangle shows.
                    Dim layer As Integer = 0
                    If editMode = TriEdit.EDIT_MODE.MODE_UNDELETE Then
                        layer = 1
                    End If
                    ChangeTrisByCrossingLine(v(0).X, v(0).Y, v2(0).X, v2(0).Y, layer)      'in model coords

                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Zoom mode paints through a new Graphics of the picture box, not e.Graphics. Other modes copy
    ''' the buffer through DrawForm, and with no buffer yet the box is cleared to white.
    ''' </summary>
    Private Sub pic_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic.Paint

        If editMode = TriEdit.EDIT_MODE.MODE_ZOOM And m_BufferBitmap IsNot Nothing Then

            'draw the buffer to the window
            Dim g As Graphics = pic.CreateGraphics
            g.DrawImage(m_BufferBitmap, 0, 0)
            g.Dispose()

        ElseIf m_BufferBitmap IsNot Nothing Then
            Me.DrawForm(e.Graphics, m_BufferBitmap)
        Else
            e.Graphics.Clear(Color.White)
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Disposes the zoom window when leaving zoom mode and clears swap and line state, so a
    ''' half-finished action does not carry into the new mode. It checks the one matching button and
    ''' raises the prompt.
    ''' </summary>
    Private Sub SetMode(ByVal newmode As EDIT_MODE)
        If editMode = EDIT_MODE.MODE_ZOOM Then
            If zoomer IsNot Nothing Then
                zoomer.Dispose(pic)

            End If
        End If
        tri1 = 0
        tri2 = 0


        Zooming = False
        MouseDownOnPic = False
        Me.SelectButton.Checked = (newmode = TriEdit.EDIT_MODE.MODE_SELECT)
        Me.ToolStripZoom.Checked = (newmode = TriEdit.EDIT_MODE.MODE_ZOOM)
        Me.ToolStripRealtime.Checked = (newmode = TriEdit.EDIT_MODE.MODE_REALTIME)
        Me.ToolStripPan.Checked = (newmode = TriEdit.EDIT_MODE.MODE_PAN)
        Me.DeleteButton.Checked = (newmode = TriEdit.EDIT_MODE.MODE_DELETE)
        Me.unDeleteButton.Checked = (newmode = TriEdit.EDIT_MODE.MODE_UNDELETE)
        Me.SwapButton.Checked = (newmode = TriEdit.EDIT_MODE.MODE_SWAP)

        ' Must run before editMode is updated, because comparing with the old mode means a zoom
        ' window is created only on entering zoom mode.
        If newmode = TriEdit.EDIT_MODE.MODE_ZOOM And Not editMode = newmode Then
            zoomer = New ZoomWindow
        End If

        editMode = newmode
        setMessage()
    End Sub

    Private Sub SelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButton.Click
        Me.SetMode(TriEdit.EDIT_MODE.MODE_SELECT)

    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        SetMode(TriEdit.EDIT_MODE.MODE_DELETE)

    End Sub

    Private Sub unDeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unDeleteButton.Click
        SetMode(TriEdit.EDIT_MODE.MODE_UNDELETE)

    End Sub

    Private Sub SwapButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwapButton.Click
        SetMode(TriEdit.EDIT_MODE.MODE_SWAP)
    End Sub


    ''' <summary>
    ''' Builds a fresh bitmap the size of the picture box, draws the model into it, then publishes
    ''' it as the buffer and refreshes so pic_Paint shows it. With Extents True the view is refitted
    ''' to all coordinates.
    ''' </summary>
    Private Sub ReDrawVol(Optional ByVal Extents As Boolean = False)      'create triangle bitmap and fill with model

        Dim bmp As Bitmap
        ' In zoom mode the zoom window may still hold the old buffer, and it disposes that itself.
        If editMode <> EDIT_MODE.MODE_ZOOM AndAlso m_BufferBitmap IsNot Nothing Then m_BufferBitmap.Dispose()
        m_BufferBitmap = Nothing
        Dim picGraphics As Graphics = pic.CreateGraphics
        ' The picture box Graphics is used only to create a matching bitmap and is disposed at
        ' once.
        bmp = New Bitmap(pic.Size.Width, pic.Size.Height, picGraphics)
        picGraphics.Dispose()
        If m_BufferGraphics IsNot Nothing Then m_BufferGraphics.Dispose()
        m_BufferGraphics = Graphics.FromImage(bmp)
        m_BufferGraphics.Clear(pic.BackColor)

        Draw(m_BufferGraphics, Extents)     'draw triangles on buffer

        ' The buffer is assigned only after drawing finishes, so painting never copies a
        ' half-built bitmap.
        m_BufferBitmap = bmp
        Me.pic.Refresh()
    End Sub

    Private Sub ToolStripZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZoom.Click
        Me.SetMode(TriEdit.EDIT_MODE.MODE_ZOOM)
    End Sub

    ''' <summary>
    ''' Leaves the current tool for select mode, then fits the view to the whole model.
    ''' </summary>
    Private Sub ToolStripExtent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExtent.Click
        Me.SetMode(TriEdit.EDIT_MODE.MODE_SELECT)
        Me.ReDrawVol(True)
    End Sub

    Private Sub ToolStripRealtime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRealtime.Click
        SetMode(TriEdit.EDIT_MODE.MODE_REALTIME)
    End Sub

    Private Sub ToolStripPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPan.Click
        SetMode(TriEdit.EDIT_MODE.MODE_PAN)
    End Sub

    ''' <summary>
    ''' Tests every triangle against the segment with LineThroughTri, sets the Con flag and layer of
    ''' each crossed triangle, then redraws once after the loop.
    ''' </summary>
    Private Sub ChangeTrisByCrossingLine(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double, Optional ByVal layer As Integer = 0)
        '(re)activate all triangles crossed by this line

        For i = 1 To model.NumTris
            If LineThroughTri(model.X(model.tri(1, i)), model.Y(model.tri(1, i)), model.X(model.tri(2, i)), model.Y(model.tri(2, i)), model.X(model.tri(3, i)), model.Y(model.tri(3, i)), x1, y1, x2, y2) Then


                model.Con(i) = -Math.Abs(layer)
                model.layers(i) = layer

            End If
        Next

        Me.ReDrawVol()

    End Sub

    ''' <summary>
    ''' Sends one resource prompt for each mode, or an empty string for select mode.
    ''' </summary>
    Private Sub setMessage()
        Select Case editMode

            Case EDIT_MODE.MODE_SELECT
                RaiseEvent MessageChange("")
            Case EDIT_MODE.MODE_ZOOM
                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P1)
            Case EDIT_MODE.MODE_PAN
                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P2)
            Case EDIT_MODE.MODE_REALTIME
                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P3)
            Case EDIT_MODE.MODE_DELETE

                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P4)
            Case EDIT_MODE.MODE_UNDELETE
                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P5)
            Case EDIT_MODE.MODE_SWAP
                RaiseEvent MessageChange(My.Resources.TRI_EDIT_P6)

        End Select


    End Sub

#Region "Create"
    ''' <summary>
    ''' After the designer setup, the button captions and title are loaded from resources.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SelectButton.Text = My.Resources.EC_Select
        Me.DeleteButton.Text = My.Resources.TRI_EDIT_DEL
        Me.unDeleteButton.Text = My.Resources.TRI_EDIT_UN
        Me.SwapButton.Text = My.Resources.TRI_EDIT_SWAP
        Me.Text = My.Resources.TRI_EDIT


    End Sub

    ''' <summary>
    ''' Copies the given bitmap at the origin; the parameter hides the field of the same name.
    ''' </summary>
    Public Sub DrawForm(ByVal gr As Graphics, ByVal m_BufferBitmap As Bitmap)

        If m_BufferBitmap IsNot Nothing Then

            gr.DrawImage(m_BufferBitmap, 0, 0)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Redraws at the new size with the current extents, so the buffer always matches the picture
    ''' box.
    ''' </summary>
    Private Sub pic_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic.Resize
        ReDrawVol()
    End Sub


End Class
