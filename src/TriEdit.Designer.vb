<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TriEdit
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TriEdit))
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripExtent = New System.Windows.Forms.ToolStripButton
        Me.pic = New System.Windows.Forms.Panel
        Me.unDeleteButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripPan = New System.Windows.Forms.ToolStripButton
        Me.SwapButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripRealtime = New System.Windows.Forms.ToolStripButton
        Me.ToolStripZoom = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.SelectButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteButton.Image = CType(resources.GetObject("DeleteButton.Image"), System.Drawing.Image)
        Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(93, 22)
        Me.DeleteButton.Text = "Delete Triangles"
        '
        'ToolStripExtent
        '
        Me.ToolStripExtent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripExtent.Image = My.Resources.Resources.zoomextents
        Me.ToolStripExtent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripExtent.Name = "ToolStripExtent"
        Me.ToolStripExtent.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripExtent.Text = "Zoom Extents"
        '
        'pic
        '
        Me.pic.AutoSize = True
        Me.pic.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pic.Location = New System.Drawing.Point(0, 25)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(670, 226)
        Me.pic.TabIndex = 4
        '
        'unDeleteButton
        '
        Me.unDeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.unDeleteButton.Image = CType(resources.GetObject("unDeleteButton.Image"), System.Drawing.Image)
        Me.unDeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.unDeleteButton.Name = "unDeleteButton"
        Me.unDeleteButton.Size = New System.Drawing.Size(107, 22)
        Me.unDeleteButton.Text = "Undelete Triangles"
        '
        'ToolStripPan
        '
        Me.ToolStripPan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripPan.Image = My.Resources.Resources.PAN2
        Me.ToolStripPan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripPan.Name = "ToolStripPan"
        Me.ToolStripPan.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripPan.Text = "Pan"
        '
        'SwapButton
        '
        Me.SwapButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SwapButton.Image = CType(resources.GetObject("SwapButton.Image"), System.Drawing.Image)
        Me.SwapButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SwapButton.Name = "SwapButton"
        Me.SwapButton.Size = New System.Drawing.Size(88, 22)
        Me.SwapButton.Text = "Swap Triangles"
        '
        'ToolStripRealtime
        '
        Me.ToolStripRealtime.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripRealtime.Image = My.Resources.Resources.zoomRealtime
        Me.ToolStripRealtime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripRealtime.Name = "ToolStripRealtime"
        Me.ToolStripRealtime.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripRealtime.Text = "Zoom Realtime"
        '
        'ToolStripZoom
        '
        Me.ToolStripZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripZoom.Image = My.Resources.Resources.zoomin
        Me.ToolStripZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripZoom.Name = "ToolStripZoom"
        Me.ToolStripZoom.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripZoom.Text = "ToolStripButton4"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectButton, Me.ToolStripZoom, Me.ToolStripRealtime, Me.ToolStripPan, Me.ToolStripExtent, Me.ToolStripSeparator1, Me.DeleteButton, Me.unDeleteButton, Me.SwapButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(670, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'SelectButton
        '
        Me.SelectButton.Checked = True
        Me.SelectButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SelectButton.Image = My.Resources.Resources.Select1
        Me.SelectButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(57, 22)
        Me.SelectButton.Text = "Select"
        '
        'TriEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.pic)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Enabled = False
        Me.Name = "TriEdit"
        Me.Size = New System.Drawing.Size(670, 251)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton

    Friend WithEvents ToolStripExtent As System.Windows.Forms.ToolStripButton
    Friend WithEvents pic As System.Windows.Forms.Panel
    Friend WithEvents unDeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPan As System.Windows.Forms.ToolStripButton
    Friend WithEvents SwapButton As System.Windows.Forms.ToolStripButton

    Friend WithEvents ToolStripRealtime As System.Windows.Forms.ToolStripButton

    Friend WithEvents ToolStripZoom As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SelectButton As System.Windows.Forms.ToolStripButton

End Class
