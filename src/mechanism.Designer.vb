<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mechanism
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
        Me.ListBox1.Items.AddRange(New Object() {"Wooden Door: 6 Wooden Planks", "Iron Door: 6 Iron Ingots", "Trapdoor: 6 Wooden Planks", "Lever: Stick + Cobblestone", "Pressure Plate: 2 Stone or 2 Wooden Planks", "Button: Stone or Wooden Planks", "Redstone Torch: Redstone + Stick", "Dispenser: 7 Cobblestone + Bow + Redstone", "Note Block: 8 Wooden Planks + Redstone"})
        Me.ListBox1.Name = "ListBox1"
        '
        'mechanism
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "mechanism"
        Me.Text = "Mechanism Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
