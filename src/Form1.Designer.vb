<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.oku = New Guna.UI2.WinForms.Guna2Button()
        Me.yaz = New Guna.UI2.WinForms.Guna2Button()
        Me.GBox1 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.GBox2 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.hakkindaBt = New Guna.UI2.WinForms.Guna2Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.AyarlarTo = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DilDeğiştirTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TürkçeTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.İngilizceTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.t1lisans = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GBox1.SuspendLayout()
        Me.GBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 42)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(417, 219)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(4, 45)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(416, 243)
        Me.TextBox2.TabIndex = 3
        '
        'oku
        '
        Me.oku.AutoRoundedCorners = True
        Me.oku.BackColor = System.Drawing.Color.Transparent
        Me.oku.BorderRadius = 15
        Me.oku.CheckedState.Parent = Me.oku
        Me.oku.CustomImages.Parent = Me.oku
        Me.oku.FillColor = System.Drawing.Color.White
        Me.oku.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.oku.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.oku.HoverState.FillColor = System.Drawing.Color.Chocolate
        Me.oku.HoverState.ForeColor = System.Drawing.Color.White
        Me.oku.HoverState.Parent = Me.oku
        Me.oku.Location = New System.Drawing.Point(319, 3)
        Me.oku.Name = "oku"
        Me.oku.ShadowDecoration.Parent = Me.oku
        Me.oku.Size = New System.Drawing.Size(100, 33)
        Me.oku.TabIndex = 5
        Me.oku.Text = "OKU"
        Me.oku.UseTransparentBackground = True
        '
        'yaz
        '
        Me.yaz.AutoRoundedCorners = True
        Me.yaz.BackColor = System.Drawing.Color.Transparent
        Me.yaz.BorderRadius = 17
        Me.yaz.CheckedState.Parent = Me.yaz
        Me.yaz.CustomImages.Parent = Me.yaz
        Me.yaz.FillColor = System.Drawing.Color.White
        Me.yaz.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.yaz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.yaz.HoverState.FillColor = System.Drawing.Color.White
        Me.yaz.HoverState.ForeColor = System.Drawing.Color.Black
        Me.yaz.HoverState.Parent = Me.yaz
        Me.yaz.Location = New System.Drawing.Point(319, 2)
        Me.yaz.Name = "yaz"
        Me.yaz.ShadowDecoration.Parent = Me.yaz
        Me.yaz.Size = New System.Drawing.Size(100, 36)
        Me.yaz.TabIndex = 6
        Me.yaz.Text = "KAYDET"
        Me.yaz.UseTransparentBackground = True
        '
        'GBox1
        '
        Me.GBox1.BackColor = System.Drawing.Color.Black
        Me.GBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GBox1.Controls.Add(Me.TextBox1)
        Me.GBox1.Controls.Add(Me.oku)
        Me.GBox1.CustomBorderColor = System.Drawing.Color.Black
        Me.GBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GBox1.ForeColor = System.Drawing.Color.White
        Me.GBox1.Location = New System.Drawing.Point(7, 2)
        Me.GBox1.Name = "GBox1"
        Me.GBox1.ShadowDecoration.Parent = Me.GBox1
        Me.GBox1.Size = New System.Drawing.Size(424, 266)
        Me.GBox1.TabIndex = 8
        Me.GBox1.Text = "Mevcut Exception Site Listesi"
        '
        'GBox2
        '
        Me.GBox2.Controls.Add(Me.TextBox2)
        Me.GBox2.Controls.Add(Me.yaz)
        Me.GBox2.CustomBorderColor = System.Drawing.Color.Maroon
        Me.GBox2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GBox2.ForeColor = System.Drawing.Color.White
        Me.GBox2.Location = New System.Drawing.Point(7, 269)
        Me.GBox2.Name = "GBox2"
        Me.GBox2.ShadowDecoration.Parent = Me.GBox2
        Me.GBox2.Size = New System.Drawing.Size(424, 291)
        Me.GBox2.TabIndex = 9
        Me.GBox2.Text = "Eklemek İstediğiniz Siteler"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Controls.Add(Me.GBox2)
        Me.Panel2.Controls.Add(Me.GBox1)
        Me.Panel2.Location = New System.Drawing.Point(-5, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(434, 567)
        Me.Panel2.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.JAVA_Security.My.Resources.Resources.Java
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'hakkindaBt
        '
        Me.hakkindaBt.Animated = True
        Me.hakkindaBt.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.hakkindaBt.CheckedState.Parent = Me.hakkindaBt
        Me.hakkindaBt.CustomImages.Parent = Me.hakkindaBt
        Me.hakkindaBt.FillColor = System.Drawing.Color.Black
        Me.hakkindaBt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hakkindaBt.ForeColor = System.Drawing.Color.White
        Me.hakkindaBt.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.hakkindaBt.HoverState.Parent = Me.hakkindaBt
        Me.hakkindaBt.Location = New System.Drawing.Point(338, 4)
        Me.hakkindaBt.Name = "hakkindaBt"
        Me.hakkindaBt.ShadowDecoration.Parent = Me.hakkindaBt
        Me.hakkindaBt.Size = New System.Drawing.Size(88, 25)
        Me.hakkindaBt.TabIndex = 0
        Me.hakkindaBt.Text = "Hakkında"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyarlarTo, Me.t1lisans})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 596)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(429, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "St1"
        '
        'AyarlarTo
        '
        Me.AyarlarTo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AyarlarTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DilDeğiştirTo})
        Me.AyarlarTo.Image = CType(resources.GetObject("AyarlarTo.Image"), System.Drawing.Image)
        Me.AyarlarTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AyarlarTo.Name = "AyarlarTo"
        Me.AyarlarTo.Size = New System.Drawing.Size(57, 20)
        Me.AyarlarTo.Text = "Ayarlar"
        '
        'DilDeğiştirTo
        '
        Me.DilDeğiştirTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkçeTo, Me.İngilizceTo})
        Me.DilDeğiştirTo.Name = "DilDeğiştirTo"
        Me.DilDeğiştirTo.Size = New System.Drawing.Size(180, 22)
        Me.DilDeğiştirTo.Text = "Dil Değiştir"
        '
        'TürkçeTo
        '
        Me.TürkçeTo.Name = "TürkçeTo"
        Me.TürkçeTo.Size = New System.Drawing.Size(180, 22)
        Me.TürkçeTo.Text = "Türkçe"
        Me.TürkçeTo.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'İngilizceTo
        '
        Me.İngilizceTo.Name = "İngilizceTo"
        Me.İngilizceTo.Size = New System.Drawing.Size(180, 22)
        Me.İngilizceTo.Text = "İngilizce"
        '
        't1lisans
        '
        Me.t1lisans.Name = "t1lisans"
        Me.t1lisans.Size = New System.Drawing.Size(0, 17)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(429, 618)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.hakkindaBt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JAVA Security Exception Toplu Site Ekleme v1"
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        Me.GBox2.ResumeLayout(False)
        Me.GBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents oku As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents yaz As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GBox1 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents GBox2 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents hakkindaBt As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents AyarlarTo As ToolStripDropDownButton
    Friend WithEvents DilDeğiştirTo As ToolStripMenuItem
    Friend WithEvents TürkçeTo As ToolStripMenuItem
    Friend WithEvents İngilizceTo As ToolStripMenuItem
    Friend WithEvents t1lisans As ToolStripStatusLabel
End Class
