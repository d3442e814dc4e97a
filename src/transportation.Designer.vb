<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class transportation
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
        Me.ListBox1.Items.AddRange(New Object() {"Minecart: 5 Iron Ingots", "Minecart with Chest: Minecart + Chest", "Minecart with Furnace: Minecart + Furnace", "Rail: 6 Iron Ingots + Stick", "Powered Rail: 6 Gold Ingots + Stick + Redstone", "Detector Rail: 6 Iron Ingots + Stone Pressure Plate + Redstone", "Boat: 5 Wooden Planks"})
        Me.ListBox1.Name = "ListBox1"
        '
        'transportation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "transportation"
        Me.Text = "Transportation Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
