<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class block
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
        Me.ListBox1.Items.AddRange(New Object() {"Block of Iron: 9 Iron Ingots", "Block of Gold: 9 Gold Ingots", "Block of Diamond: 9 Diamonds", "Lapis Lazuli Block: 9 Lapis Lazuli", "TNT: 5 Gunpowder + 4 Sand", "Bookshelf: 6 Wooden Planks + 3 Books", "Glowstone: 4 Glowstone Dust", "Sandstone: 4 Sand", "Wooden Stairs: 6 Wooden Planks"})
        Me.ListBox1.Name = "ListBox1"
        '
        'block
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "block"
        Me.Text = "Block Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
