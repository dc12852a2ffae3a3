Public Class ZoomWindow
    Public mousedown As Boolean

#Region " Private data "
    Dim bufferBitmap As Bitmap
    Dim startX As Single
    Dim startY As Single
    Dim endX As Single
    Dim endY As Single
#End Region

#Region " Public interface "

    Public Sub MouseUp(ByVal pic As Panel,
                             ByVal e As System.Windows.Forms.MouseEventArgs,
                             ByVal bmp As Bitmap)
        ' Clicks toggle the selection: with none active, only a left click starts one; while one
        ' is active, a click with any button ends it.
        If mousedown = False Then
            If e.Button = MouseButtons.Left Then
                mousedown = True
                ' Bitmap is a reference type, so this shares the caller's bmp rather than copying
                ' it; Dispose later disposes that same object.
                bufferBitmap = bmp
                startX = e.X
                startY = e.Y
            End If
        Else
            ' Ending redraws the background without the box, so the blue rectangle disappears and
            ' X1..Y2 keep the final corners.
            mousedown = False
            endX = e.X
            endY = e.Y

            drawBitmap(pic)
        End If
    End Sub
    Public Sub MouseUp(ByVal pic As Form,
                         ByVal e As System.Windows.Forms.MouseEventArgs,
                         ByVal bmp As Bitmap)
        If mousedown = False Then
            If e.Button = MouseButtons.Left Then
                mousedown = True
                bufferBitmap = bmp

                startX = e.X
                startY = e.Y
            End If
        Else
            mousedown = False
            endX = e.X
            endY = e.Y
            drawBitmap(pic)


        End If

    End Sub

    Public Sub MouseMove(ByVal pic As Panel,
                             ByVal e As System.Windows.Forms.MouseEventArgs)

        ' Moves before the first click, or after the second, draw nothing.
        If mousedown Then
            ' If the mouse button is down, then complete the "select box"
            endX = e.X
            endY = e.Y

            ' redraw the bitmap on the screen to eliminate
            ' the prior "select box" and then draw a new one
            drawBitmap(pic)
            ' The order matters: the background must be drawn first, or it would paint over the
            ' new box.
            drawRect(pic)

        End If

    End Sub

    Public Sub MouseMove(ByVal pic As Form,
                             ByVal e As System.Windows.Forms.MouseEventArgs)
        If mousedown Then
            ' If the mouse button is down, then complete the "select box"

            endX = e.X
            endY = e.Y

            ' redraw the bitmap on the screen to eliminate
            ' the prior "select box" and then draw a new one
            drawBitmap(pic)
            drawRect(pic)

        End If
    End Sub

#End Region

#Region " private routines "

    Private Sub drawBitmap(ByVal pic As Form)
        ' Draw the bitmap background

        If Not bufferBitmap Is Nothing Then
            Dim g As Graphics = pic.CreateGraphics
            g.DrawImage(bufferBitmap, 0, 0)
            g.Dispose()
        End If

    End Sub

    Private Sub drawRect(ByVal pic As Form)

        ' Draw the rectangle

        Dim g As Graphics = pic.CreateGraphics

        ' Corners are not normalized: dragging up or left gives X2 < X1 or Y2 < Y1.
        Dim bluePen As New Pen(Color.Blue, 0.01)
        g.DrawLine(bluePen, startX, startY, endX, startY)
        g.DrawLine(bluePen, endX, startY, endX, endY)
        g.DrawLine(bluePen, endX, endY, startX, endY)
        g.DrawLine(bluePen, startX, endY, startX, startY)
        bluePen.Dispose()
        g.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Only the first call acts; afterwards bufferBitmap is Nothing and nothing is drawn or
    ''' disposed.
    ''' </summary>
    Public Sub Dispose(ByVal pic As Form)
        If Not bufferBitmap Is Nothing Then
            ' redraw the original bitmap
            drawBitmap(pic)

            ' dispose of the bitmap
            bufferBitmap.Dispose()
            bufferBitmap = Nothing
        End If

    End Sub
    Private Sub drawBitmap(ByVal pic As Panel)
        ' Draw the bitmap background
        If Not bufferBitmap Is Nothing Then
            Dim g As Graphics = pic.CreateGraphics
            g.DrawImage(bufferBitmap, 0, 0)
            g.Dispose()
        End If
    End Sub

    Private Sub drawRect(ByVal pic As Panel)
        ' Draw the rectangle
        Dim g As Graphics = pic.CreateGraphics
        Dim bluePen As New Pen(Color.Blue, 0.01)
        g.DrawLine(bluePen, startX, startY, endX, startY)
        g.DrawLine(bluePen, endX, startY, endX, endY)
        g.DrawLine(bluePen, endX, endY, startX, endY)
        g.DrawLine(bluePen, startX, endY, startX, startY)
        bluePen.Dispose()
        g.Dispose()
    End Sub
    Public Sub Dispose(ByVal pic As Panel)
        If Not bufferBitmap Is Nothing Then
            ' redraw the original bitmap
            drawBitmap(pic)

            ' dispose of the bitmap
            bufferBitmap.Dispose()
            bufferBitmap = Nothing
        End If
    End Sub

    ''' <summary>
    ''' These are client coordinates from the mouse events; while dragging, X2 and Y2 follow the
    ''' pointer.
    ''' </summary>
    Public ReadOnly Property X1() As Single
        Get
            Return startX
        End Get
    End Property

    Public ReadOnly Property Y1() As Single
        Get
            Return startY
        End Get
    End Property

    Public ReadOnly Property X2() As Single
        Get
            Return endX
        End Get
    End Property

    Public ReadOnly Property Y2() As Single
        Get
            Return endY
        End Get
    End Property

End Class
