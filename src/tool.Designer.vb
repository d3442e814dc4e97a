<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tool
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
        Me.ListBox1.Items.AddRange(New Object() {"Pickaxe: 3 Planks/Cobblestone/Iron/Gold/Diamond + 2 Sticks", "Axe: 3 Planks/Cobblestone/Iron/Gold/Diamond + 2 Sticks", "Shovel: 1 Planks/Cobblestone/Iron/Gold/Diamond + 2 Sticks", "Hoe: 2 Planks/Cobblestone/Iron/Gold/Diamond + 2 Sticks", "Flint and Steel: Iron Ingot + Flint", "Bucket: 3 Iron Ingots", "Compass: 4 Iron Ingots + Redstone", "Clock: 4 Gold Ingots + Redstone", "Fishing Rod: 3 Sticks + 2 String"})
        Me.ListBox1.Name = "ListBox1"
        '
        'tool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "tool"
        Me.Text = "Tool Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
