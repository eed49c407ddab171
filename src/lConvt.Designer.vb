<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lConvt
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
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.iC = New System.Windows.Forms.RadioButton
        Me.cI = New System.Windows.Forms.RadioButton
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 65)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Get Answer!"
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
        Me.TextBox2.Location = New System.Drawing.Point(4, 241)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(233, 21)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(89, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 20)
        Me.Label1.Text = "Answer is:"
        '
        'iC
        '
        Me.iC.Location = New System.Drawing.Point(64, 40)
        Me.iC.Name = "iC"
        Me.iC.Size = New System.Drawing.Size(100, 20)
        Me.iC.TabIndex = 4
        Me.iC.Text = "Inch to Cm"
        '
        'cI
        '
        Me.cI.Location = New System.Drawing.Point(64, 66)
        Me.cI.Name = "cI"
        Me.cI.Size = New System.Drawing.Size(100, 20)
        Me.cI.TabIndex = 5
        Me.cI.Text = "Cm to Inch"
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'lConvt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.cI)
        Me.Controls.Add(Me.iC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Menu = Me.mainMenu1
        Me.Name = "lConvt"
        Me.Text = "Length"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents iC As System.Windows.Forms.RadioButton
    Friend WithEvents cI As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
End Class
