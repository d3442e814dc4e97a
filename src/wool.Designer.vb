<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wool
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
        Me.ListBox1.Items.AddRange(New Object() {"White Wool: 4 String", "Red Wool: Wool + Red Dye", "Orange Wool: Wool + Orange Dye", "Yellow Wool: Wool + Yellow Dye", "Blue Wool: Wool + Blue Dye", "Purple Wool: Wool + Purple Dye", "Black Wool: Wool + Black Dye"})
        Me.ListBox1.Name = "ListBox1"
        '
        'wool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "wool"
        Me.Text = "Wool Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
