<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class armor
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
        Me.ListBox1.Items.AddRange(New Object() {"Helmet: 5 Leather/Iron/Gold/Diamond", "Chestplate: 8 Leather/Iron/Gold/Diamond", "Leggings: 7 Leather/Iron/Gold/Diamond", "Boots: 4 Leather/Iron/Gold/Diamond"})
        Me.ListBox1.Name = "ListBox1"
        '
        'armor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "armor"
        Me.Text = "Armor Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
