''' <summary>
''' A host program for TriEdit: a window with the control, a small sample surface and a status
''' line. When the window closes, the edited model is printed, one line per triangle.
''' </summary>
Module Program

    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Dim form As New ExampleForm
        Application.Run(form)
        Dim model = form.Editor.Return_Model()
        Console.WriteLine("triangle corner1 corner2 corner3 Con")
        For t = 1 To model.NumTris
            Console.WriteLine("{0} {1} {2} {3} {4}", t, model.tri(1, t), model.tri(2, t), model.tri(3, t), model.Con(t))
        Next
    End Sub

End Module

Public Class ExampleForm
    Inherits Form

    Public ReadOnly Editor As New TriEdirDll.TriEdit
    ReadOnly Position As New ToolStripStatusLabel("E  N")
    ReadOnly Prompt As New ToolStripStatusLabel

    Public Sub New()
        Text = "TriEdit example"
        ClientSize = New Size(700, 500)
        Editor.Dock = DockStyle.Fill
        Editor.Enabled = True
        Editor.drawTheContours = True
        Dim strip As New StatusStrip
        strip.Items.AddRange({Position, Prompt})
        Controls.Add(Editor)
        Controls.Add(strip)
        AddHandler Editor.TrackChange, Sub(e, n) Position.Text = "E " & e & "  N " & n
        AddHandler Editor.MessageChange, Sub(message) Prompt.Text = message
    End Sub

    ''' <summary>
    ''' A 20 by 20 square cut into 8 anticlockwise triangles over 9 points of varying height.
    ''' adj(k, t) is the triangle across the side from corner k to corner k Mod 3 + 1.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim X() As Double = {0, 0, 10, 20, 0, 10, 20, 0, 10, 20}
        Dim Y() As Double = {0, 0, 0, 0, 10, 10, 10, 20, 20, 20}
        Dim Z() As Double = {0, 10.0, 11.2, 12.1, 10.6, 12.4, 11.5, 11.1, 12.0, 13.0}
        Dim corners(,) As Long = {{1, 2, 5}, {1, 5, 4}, {2, 3, 6}, {2, 6, 5}, {4, 5, 8}, {4, 8, 7}, {5, 6, 9}, {5, 9, 8}}
        Dim across(,) As Long = {{0, 4, 2}, {1, 5, 0}, {0, 0, 4}, {3, 7, 1}, {2, 8, 6}, {5, 0, 0}, {4, 0, 8}, {7, 0, 5}}
        Dim tri(3, 8), adj(3, 8) As Long
        Dim Con(8), layers(8) As Integer
        For t = 1 To 8
            For k = 1 To 3
                tri(k, t) = corners(t - 1, k - 1)
                adj(k, t) = across(t - 1, k - 1)
            Next
            Con(t) = -1
            layers(t) = 1
        Next
        Editor.ModelToEdit(X, Y, Z, New Double(9) {}, 9, tri, adj, Con, layers, 8, 0, 0, 0, 20, 0, 20)
    End Sub

End Class
