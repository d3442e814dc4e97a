<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Items.AddRange(New Object() {"Ladder: 7 Sticks", "Sign: 6 Wooden Planks + Stick", "Paper: 3 Sugar Cane", "Book: 3 Paper + Leather", "Fence: 4 Wooden Planks + 2 Sticks", "Bed: 3 Wool + 3 Wooden Planks", "Painting: 8 Sticks + Wool", "Jukebox: 8 Wooden Planks + Diamond", "Map: 8 Paper + Compass"})
        Me.ListBox1.Name = "ListBox1"
        '
        'misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "misc"
        Me.Text = "Misc Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
