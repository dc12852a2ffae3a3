Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A triangle model as a host program builds it: arrays from index 1, triangles anticlockwise.
''' </summary>
Public Class TestModel
    Public X(), Y(), Z(), Zb() As Double
    Public Tri(,), Adj(,) As Long
    Public Con(), Layers() As Integer
    Public NumCoords, NumTris As Long

    ''' <summary>
    ''' A grid of cols by rows square cells of side 10 from the origin, each cut into two
    ''' triangles, with height x / 10 + y / 20 so that contours cross it.
    ''' </summary>
    Public Shared Function Grid(ByVal cols As Integer, ByVal rows As Integer) As TestModel
        Dim m As New TestModel
        m.NumCoords = (cols + 1) * (rows + 1)
        ReDim m.X(m.NumCoords), m.Y(m.NumCoords), m.Z(m.NumCoords), m.Zb(m.NumCoords)
        For j = 0 To rows
            For i = 0 To cols
                Dim p = j * (cols + 1) + i + 1
                m.X(p) = i * 10 : m.Y(p) = j * 10 : m.Z(p) = i + j / 2
            Next
        Next
        Dim corners As New List(Of Long())
        For j = 0 To rows - 1
            For i = 0 To cols - 1
                Dim p00 = j * (cols + 1) + i + 1, p10 = p00 + 1, p01 = p00 + cols + 1, p11 = p01 + 1
                corners.Add({p00, p10, p11})
                corners.Add({p00, p11, p01})
            Next
        Next
        m.SetTriangles(corners)
        Return m
    End Function

    ''' <summary>
    ''' Takes the corners of each triangle and works out adj by matching opposite sides.
    ''' </summary>
    Public Sub SetTriangles(ByVal corners As List(Of Long()))
        NumTris = corners.Count
        ReDim Tri(3, NumTris), Adj(3, NumTris), Con(NumTris), Layers(NumTris)
        For t = 1 To NumTris
            For k = 1 To 3
                Tri(k, t) = corners(t - 1)(k - 1)
            Next
            Con(t) = -1 : Layers(t) = 1
        Next
        For t = 1 To NumTris
            For k = 1 To 3
                For u = 1 To NumTris
                    For s = 1 To 3
                        If Tri(k, t) = Tri(s Mod 3 + 1, u) And Tri(k Mod 3 + 1, t) = Tri(s, u) Then Adj(k, t) = u
                    Next
                Next
            Next
        Next
    End Sub

    Public Sub Load(ByVal editor As TriEdit)
        editor.ModelToEdit(X, Y, Z, Zb, NumCoords, Tri, Adj, Con, Layers, NumTris, 0, 0, 0, 0, 0, 0)
    End Sub
End Class

''' <summary>
''' Hosts a TriEdit on a shown Form and drives it as a user does: toolbar clicks and mouse
''' events on its panel.
''' </summary>
Public Class Host
    Implements IDisposable

    Public ReadOnly Form As New Form
    Public ReadOnly Editor As New TriEdit
    Public TrackedText As String()
    Public Messages As New List(Of String)

    Public Sub New()
        Form.ClientSize = New Size(400, 300)
        Editor.Dock = DockStyle.Fill
        Editor.Enabled = True
        Form.Controls.Add(Editor)
        AddHandler Editor.TrackChange, Sub(e, n) TrackedText = {e, n}
        AddHandler Editor.MessageChange, Sub(m) Messages.Add(m)
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Mouse(ByVal what As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Dim raise = GetType(Control).GetMethod("OnMouse" & what, BindingFlags.Instance Or BindingFlags.NonPublic)
        raise.Invoke(Editor.pic, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' Picks a toolbar mode, then clicks at a, moves to b and clicks there.
    ''' </summary>
    Public Sub TwoClicks(ByVal mode As ToolStripButton, ByVal a As Point, ByVal b As Point)
        mode.PerformClick()
        Mouse("Down", a.X, a.Y)
        Mouse("Up", a.X, a.Y)
        Mouse("Move", b.X, b.Y, MouseButtons.None)
        Mouse("Down", b.X, b.Y)
        Mouse("Up", b.X, b.Y)
    End Sub

    ''' <summary>
    ''' Picks a toolbar mode, then presses the left button at a, drags to b and releases there.
    ''' </summary>
    Public Sub Drag(ByVal mode As ToolStripButton, ByVal a As Point, ByVal b As Point)
        mode.PerformClick()
        Mouse("Down", a.X, a.Y)
        Mouse("Move", b.X, b.Y)
        Mouse("Up", b.X, b.Y)
    End Sub

    ''' <summary>
    ''' The model point that TrackChange reports for a pixel of the panel.
    ''' </summary>
    Public Function Track(ByVal x As Integer, ByVal y As Integer) As PointF
        Mouse("Move", x, y, MouseButtons.None)
        Return New PointF(CSng(TrackedText(0)), CSng(TrackedText(1)))
    End Function

    ''' <summary>
    ''' The pixel of the panel that shows a model point, found from two tracked pixels.
    ''' </summary>
    Public Function Pixel(ByVal x As Double, ByVal y As Double) As Point
        Dim a = Track(0, 0), b = Track(100, 100)
        Return New Point(CInt((x - a.X) * 100 / (b.X - a.X)), CInt((y - a.Y) * 100 / (b.Y - a.Y)))
    End Function

    Public Function Picture() As Bitmap
        Dim bmp As New Bitmap(Editor.pic.Width, Editor.pic.Height)
        Editor.pic.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function

    Public Function CountColour(ByVal colour As Color) As Integer
        Dim count = 0
        Using bmp = Picture()
            For px = 0 To bmp.Width - 1
                For py = 0 To bmp.Height - 1
                    If bmp.GetPixel(px, py).ToArgb = colour.ToArgb Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Runs action and closes every dialog that it opens, or answers it with the button named
    ''' answer; returns the dialogs' titles.
    ''' </summary>
    Public Shared Function Dialogs(ByVal action As Action, Optional ByVal answer As String = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If Not f.Modal Then Continue For
                                       titles.Add(f.Text)
                                       Dim button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
                                       If button Is Nothing Then f.Close() Else button.PerformClick()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return titles
    End Function
End Class
