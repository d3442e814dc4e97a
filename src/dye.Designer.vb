<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dye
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
        Me.ListBox1.Items.AddRange(New Object() {"Bone Meal: Bone", "White Dye: Bone Meal", "Red Dye: Poppy", "Yellow Dye: Dandelion", "Blue Dye: Lapis Lazuli", "Black Dye: Ink Sac", "Orange Dye: Red Dye + Yellow Dye", "Pink Dye: Red Dye + White Dye", "Purple Dye: Red Dye + Blue Dye", "Light Blue Dye: Blue Dye + White Dye", "Gray Dye: Black Dye + White Dye"})
        Me.ListBox1.Name = "ListBox1"
        '
        'dye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "dye"
        Me.Text = "Dye Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
