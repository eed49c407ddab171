<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tConvt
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.c2f = New System.Windows.Forms.RadioButton
        Me.f2c = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(87, 221)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 20)
        Me.Label1.Text = "Answer is:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(233, 21)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 244)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(233, 21)
        Me.TextBox2.TabIndex = 2
        '
        'c2f
        '
        Me.c2f.Location = New System.Drawing.Point(51, 48)
        Me.c2f.Name = "c2f"
        Me.c2f.Size = New System.Drawing.Size(143, 20)
        Me.c2f.TabIndex = 3
        Me.c2f.Text = "Celsius to Fahrenheit"
        '
        'f2c
        '
        Me.f2c.Location = New System.Drawing.Point(51, 74)
        Me.f2c.Name = "f2c"
        Me.f2c.Size = New System.Drawing.Size(143, 20)
        Me.f2c.TabIndex = 4
        Me.f2c.Text = "Fahrenheit to Celsius"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(233, 70)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Get Answer!"
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'tConvt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.f2c)
        Me.Controls.Add(Me.c2f)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "tConvt"
        Me.Text = "Temperature"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents c2f As System.Windows.Forms.RadioButton
    Friend WithEvents f2c As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
End Class
