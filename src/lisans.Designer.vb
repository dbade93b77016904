<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lisans
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tamambt = New Guna.UI2.WinForms.Guna2Button()
        Me.lt = New Guna.UI.WinForms.GunaLabel()
        Me.ls = New Guna.UI.WinForms.GunaLabel()
        Me.Guna2GroupBox1 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.GunaLabel4 = New Guna.UI.WinForms.GunaLabel()
        Me.ln = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel2 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel3 = New Guna.UI.WinForms.GunaLabel()
        Me.la = New Guna.UI.WinForms.GunaLabel()
        Me.Guna2CircleButton1 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.TextBox2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(82, 316)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(81, 26)
        Me.TextBox3.TabIndex = 40
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 175)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 18)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Lisans Anahtarı"
        '
        'tamambt
        '
        Me.tamambt.Animated = True
        Me.tamambt.AutoRoundedCorners = True
        Me.tamambt.BackColor = System.Drawing.Color.Transparent
        Me.tamambt.BorderRadius = 11
        Me.tamambt.CheckedState.Parent = Me.tamambt
        Me.tamambt.CustomImages.Parent = Me.tamambt
        Me.tamambt.FillColor = System.Drawing.Color.Red
        Me.tamambt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.tamambt.ForeColor = System.Drawing.Color.White
        Me.tamambt.HoverState.Parent = Me.tamambt
        Me.tamambt.Location = New System.Drawing.Point(335, 196)
        Me.tamambt.Name = "tamambt"
        Me.tamambt.ShadowDecoration.Parent = Me.tamambt
        Me.tamambt.Size = New System.Drawing.Size(91, 25)
        Me.tamambt.TabIndex = 43
        Me.tamambt.Text = "TAMAM"
        Me.tamambt.UseTransparentBackground = True
        '
        'lt
        '
        Me.lt.AutoSize = True
        Me.lt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lt.ForeColor = System.Drawing.Color.Black
        Me.lt.Location = New System.Drawing.Point(140, 99)
        Me.lt.Name = "lt"
        Me.lt.Size = New System.Drawing.Size(89, 21)
        Me.lt.TabIndex = 44
        Me.lt.Text = "Lisans Tipi"
        '
        'ls
        '
        Me.ls.AutoSize = True
        Me.ls.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ls.ForeColor = System.Drawing.Color.Black
        Me.ls.Location = New System.Drawing.Point(140, 123)
        Me.ls.Name = "ls"
        Me.ls.Size = New System.Drawing.Size(106, 21)
        Me.ls.TabIndex = 45
        Me.ls.Text = "Lisans Süresi"
        '
        'Guna2GroupBox1
        '
        Me.Guna2GroupBox1.Controls.Add(Me.GunaLabel4)
        Me.Guna2GroupBox1.Controls.Add(Me.ln)
        Me.Guna2GroupBox1.Controls.Add(Me.GunaLabel1)
        Me.Guna2GroupBox1.Controls.Add(Me.GunaLabel2)
        Me.Guna2GroupBox1.Controls.Add(Me.GunaLabel3)
        Me.Guna2GroupBox1.Controls.Add(Me.la)
        Me.Guna2GroupBox1.Controls.Add(Me.ls)
        Me.Guna2GroupBox1.Controls.Add(Me.lt)
        Me.Guna2GroupBox1.CustomBorderColor = System.Drawing.Color.DodgerBlue
        Me.Guna2GroupBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Guna2GroupBox1.ForeColor = System.Drawing.Color.White
        Me.Guna2GroupBox1.Location = New System.Drawing.Point(7, 13)
        Me.Guna2GroupBox1.Name = "Guna2GroupBox1"
        Me.Guna2GroupBox1.ShadowDecoration.Parent = Me.Guna2GroupBox1
        Me.Guna2GroupBox1.Size = New System.Drawing.Size(433, 155)
        Me.Guna2GroupBox1.TabIndex = 47
        Me.Guna2GroupBox1.Text = "Lisans Bilgileri"
        '
        'GunaLabel4
        '
        Me.GunaLabel4.AutoSize = True
        Me.GunaLabel4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunaLabel4.ForeColor = System.Drawing.Color.Black
        Me.GunaLabel4.Location = New System.Drawing.Point(9, 49)
        Me.GunaLabel4.Name = "GunaLabel4"
        Me.GunaLabel4.Size = New System.Drawing.Size(134, 21)
        Me.GunaLabel4.TabIndex = 52
        Me.GunaLabel4.Text = "Lisans Numarası"
        '
        'ln
        '
        Me.ln.AutoSize = True
        Me.ln.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ln.ForeColor = System.Drawing.Color.Black
        Me.ln.Location = New System.Drawing.Point(140, 49)
        Me.ln.Name = "ln"
        Me.ln.Size = New System.Drawing.Size(83, 21)
        Me.ln.TabIndex = 51
        Me.ln.Text = "Lisans No"
        '
        'GunaLabel1
        '
        Me.GunaLabel1.AutoSize = True
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunaLabel1.ForeColor = System.Drawing.Color.Black
        Me.GunaLabel1.Location = New System.Drawing.Point(9, 75)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(126, 21)
        Me.GunaLabel1.TabIndex = 49
        Me.GunaLabel1.Text = "Lisans Anahtarı"
        '
        'GunaLabel2
        '
        Me.GunaLabel2.AutoSize = True
        Me.GunaLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunaLabel2.ForeColor = System.Drawing.Color.Black
        Me.GunaLabel2.Location = New System.Drawing.Point(9, 123)
        Me.GunaLabel2.Name = "GunaLabel2"
        Me.GunaLabel2.Size = New System.Drawing.Size(106, 21)
        Me.GunaLabel2.TabIndex = 48
        Me.GunaLabel2.Text = "Lisans Süresi"
        '
        'GunaLabel3
        '
        Me.GunaLabel3.AutoSize = True
        Me.GunaLabel3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GunaLabel3.ForeColor = System.Drawing.Color.Black
        Me.GunaLabel3.Location = New System.Drawing.Point(9, 99)
        Me.GunaLabel3.Name = "GunaLabel3"
        Me.GunaLabel3.Size = New System.Drawing.Size(89, 21)
        Me.GunaLabel3.TabIndex = 47
        Me.GunaLabel3.Text = "Lisans Tipi"
        '
        'la
        '
        Me.la.AutoSize = True
        Me.la.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.la.ForeColor = System.Drawing.Color.Black
        Me.la.Location = New System.Drawing.Point(140, 75)
        Me.la.Name = "la"
        Me.la.Size = New System.Drawing.Size(126, 21)
        Me.la.TabIndex = 46
        Me.la.Text = "Lisans Anahtarı"
        '
        'Guna2CircleButton1
        '
        Me.Guna2CircleButton1.Animated = True
        Me.Guna2CircleButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton1.CheckedState.Parent = Me.Guna2CircleButton1
        Me.Guna2CircleButton1.CustomImages.Parent = Me.Guna2CircleButton1
        Me.Guna2CircleButton1.FillColor = System.Drawing.Color.Red
        Me.Guna2CircleButton1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Guna2CircleButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.HoverState.FillColor = System.Drawing.Color.Black
        Me.Guna2CircleButton1.HoverState.Parent = Me.Guna2CircleButton1
        Me.Guna2CircleButton1.Location = New System.Drawing.Point(406, 1)
        Me.Guna2CircleButton1.Name = "Guna2CircleButton1"
        Me.Guna2CircleButton1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton1.ShadowDecoration.Parent = Me.Guna2CircleButton1
        Me.Guna2CircleButton1.Size = New System.Drawing.Size(28, 27)
        Me.Guna2CircleButton1.TabIndex = 50
        Me.Guna2CircleButton1.Text = "X"
        Me.Guna2CircleButton1.UseTransparentBackground = True
        '
        'TextBox2
        '
        Me.TextBox2.Animated = True
        Me.TextBox2.AutoRoundedCorners = True
        Me.TextBox2.BorderColor = System.Drawing.Color.Red
        Me.TextBox2.BorderRadius = 11
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.DefaultText = ""
        Me.TextBox2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TextBox2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TextBox2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TextBox2.DisabledState.Parent = Me.TextBox2
        Me.TextBox2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TextBox2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.FocusedState.Parent = Me.TextBox2
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.HoverState.Parent = Me.TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(14, 196)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox2.PlaceholderText = ""
        Me.TextBox2.SelectedText = ""
        Me.TextBox2.ShadowDecoration.Parent = Me.TextBox2
        Me.TextBox2.Size = New System.Drawing.Size(307, 25)
        Me.TextBox2.TabIndex = 51
        '
        'lisans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(447, 237)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.tamambt)
        Me.Controls.Add(Me.Guna2CircleButton1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Guna2GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "lisans"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lisans"
        Me.Guna2GroupBox1.ResumeLayout(False)
        Me.Guna2GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tamambt As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents lt As Guna.UI.WinForms.GunaLabel
    Friend WithEvents ls As Guna.UI.WinForms.GunaLabel
    Friend WithEvents Guna2GroupBox1 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents la As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel2 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel3 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents GunaLabel4 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents ln As Guna.UI.WinForms.GunaLabel
    Friend WithEvents TextBox2 As Guna.UI2.WinForms.Guna2TextBox
End Class
