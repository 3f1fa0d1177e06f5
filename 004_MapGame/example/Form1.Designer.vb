<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MapCanvas1 = New MapGame.MapCanvas()
        Me.MapOverlay1 = New MapGame.MapOverlay()
        Me.MapPanel1 = New MapGame.MapPanel()
        Me.SuspendLayout()
        '
        'MapCanvas1
        '
        Me.MapCanvas1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.MapCanvas1.Location = New System.Drawing.Point(12, 12)
        Me.MapCanvas1.Name = "MapCanvas1"
        Me.MapCanvas1.Size = New System.Drawing.Size(400, 300)
        '
        'MapOverlay1
        '
        Me.MapOverlay1.BackColor = System.Drawing.Color.SteelBlue
        Me.MapOverlay1.Location = New System.Drawing.Point(424, 12)
        Me.MapOverlay1.Name = "MapOverlay1"
        Me.MapOverlay1.Size = New System.Drawing.Size(150, 150)
        '
        'MapPanel1
        '
        Me.MapPanel1.BackColor = System.Drawing.Color.SandyBrown
        Me.MapPanel1.Location = New System.Drawing.Point(424, 174)
        Me.MapPanel1.Name = "MapPanel1"
        Me.MapPanel1.Size = New System.Drawing.Size(150, 138)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 324)
        Me.Controls.Add(Me.MapCanvas1)
        Me.Controls.Add(Me.MapOverlay1)
        Me.Controls.Add(Me.MapPanel1)
        Me.Name = "Form1"
        Me.Text = "MapGame"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MapCanvas1 As MapGame.MapCanvas
    Friend WithEvents MapOverlay1 As MapGame.MapOverlay
    Friend WithEvents MapPanel1 As MapGame.MapPanel

End Class
