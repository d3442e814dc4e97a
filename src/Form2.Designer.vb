<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(212, 17)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Basic Recipes"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(211, 16)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Block Recipes"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(212, 15)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Tool Recipes"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 83)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(212, 15)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Weapon Recipes"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 106)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(212, 15)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Armor Recipes"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 127)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(212, 15)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Transportation Recipes"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 148)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(212, 15)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Mechanism Recipes"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(10, 169)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(212, 16)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Food Recipes"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(10, 191)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(212, 16)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Misc Recipes"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 213)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(212, 17)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Dye Recipes"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(10, 235)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(212, 17)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Wool Recipes"
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form2"
        Me.Text = "Recipes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
End Class
