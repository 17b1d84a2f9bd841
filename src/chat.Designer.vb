<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class chat
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chat))
        Me.GunaElipse1 = New Guna.UI.WinForms.GunaElipse(Me.components)
        Me.GunaControlBox3 = New Guna.UI.WinForms.GunaControlBox()
        Me.GunaControlBox2 = New Guna.UI.WinForms.GunaControlBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.sohbet = New FontAwesome.Sharp.IconPictureBox()
        Me.ıconPictureBox1 = New FontAwesome.Sharp.IconPictureBox()
        Me.ıconPictureBox2 = New FontAwesome.Sharp.IconPictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GunaControlBox5 = New Guna.UI.WinForms.GunaControlBox()
        Me.GunaControlBox6 = New Guna.UI.WinForms.GunaControlBox()
        Me.market = New FontAwesome.Sharp.IconPictureBox()
        Me.ayarlar = New FontAwesome.Sharp.IconPictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GunaControlBox1 = New Guna.UI.WinForms.GunaControlBox()
        Me.GunaControlBox4 = New Guna.UI.WinForms.GunaControlBox()
        Me.Anamenuparca = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GunaDragControl1 = New Guna.UI.WinForms.GunaDragControl(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.sohbet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ıconPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ıconPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.market, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ayarlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Anamenuparca.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GunaElipse1
        '
        Me.GunaElipse1.Radius = 20
        Me.GunaElipse1.TargetControl = Me
        '
        'GunaControlBox3
        '
        Me.GunaControlBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox3.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox3.AnimationSpeed = 0.03!
        Me.GunaControlBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox3.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox3.IconSize = 15.0!
        Me.GunaControlBox3.Location = New System.Drawing.Point(9, 6)
        Me.GunaControlBox3.Name = "GunaControlBox3"
        Me.GunaControlBox3.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox3.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox3.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox3.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox3.TabIndex = 19
        '
        'GunaControlBox2
        '
        Me.GunaControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox2.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox2.AnimationSpeed = 0.03!
        Me.GunaControlBox2.ControlBoxType = Guna.UI.WinForms.FormControlBoxType.MinimizeBox
        Me.GunaControlBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox2.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox2.IconSize = 15.0!
        Me.GunaControlBox2.Location = New System.Drawing.Point(32, 6)
        Me.GunaControlBox2.Name = "GunaControlBox2"
        Me.GunaControlBox2.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox2.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox2.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox2.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox2.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.market)
        Me.Panel1.Controls.Add(Me.ayarlar)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.GunaControlBox1)
        Me.Panel1.Controls.Add(Me.GunaControlBox4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1054, 33)
        Me.Panel1.TabIndex = 22
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel2.Controls.Add(Me.sohbet)
        Me.Panel2.Controls.Add(Me.ıconPictureBox1)
        Me.Panel2.Controls.Add(Me.ıconPictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.GunaControlBox5)
        Me.Panel2.Controls.Add(Me.GunaControlBox6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1054, 33)
        Me.Panel2.TabIndex = 25
        '
        'sohbet
        '
        Me.sohbet.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.sohbet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.sohbet.IconChar = CType(62637, FontAwesome.Sharp.IconChar)
        Me.sohbet.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.sohbet.IconSize = 28
        Me.sohbet.Location = New System.Drawing.Point(905, 3)
        Me.sohbet.Name = "sohbet"
        Me.sohbet.Size = New System.Drawing.Size(28, 29)
        Me.sohbet.TabIndex = 25
        Me.sohbet.TabStop = False
        '
        'ıconPictureBox1
        '
        Me.ıconPictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ıconPictureBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ıconPictureBox1.IconChar = CType(61562, FontAwesome.Sharp.IconChar)
        Me.ıconPictureBox1.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ıconPictureBox1.IconSize = 28
        Me.ıconPictureBox1.Location = New System.Drawing.Point(940, 3)
        Me.ıconPictureBox1.Name = "ıconPictureBox1"
        Me.ıconPictureBox1.Size = New System.Drawing.Size(28, 29)
        Me.ıconPictureBox1.TabIndex = 24
        Me.ıconPictureBox1.TabStop = False
        '
        'ıconPictureBox2
        '
        Me.ıconPictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ıconPictureBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ıconPictureBox2.IconChar = CType(61918, FontAwesome.Sharp.IconChar)
        Me.ıconPictureBox2.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ıconPictureBox2.IconSize = 28
        Me.ıconPictureBox2.Location = New System.Drawing.Point(974, 4)
        Me.ıconPictureBox2.Name = "ıconPictureBox2"
        Me.ıconPictureBox2.Size = New System.Drawing.Size(28, 29)
        Me.ıconPictureBox2.TabIndex = 0
        Me.ıconPictureBox2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1008, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'GunaControlBox5
        '
        Me.GunaControlBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox5.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox5.AnimationSpeed = 0.03!
        Me.GunaControlBox5.ControlBoxType = Guna.UI.WinForms.FormControlBoxType.MinimizeBox
        Me.GunaControlBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox5.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox5.IconSize = 15.0!
        Me.GunaControlBox5.Location = New System.Drawing.Point(32, 6)
        Me.GunaControlBox5.Name = "GunaControlBox5"
        Me.GunaControlBox5.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox5.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox5.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox5.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox5.TabIndex = 22
        '
        'GunaControlBox6
        '
        Me.GunaControlBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox6.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox6.AnimationSpeed = 0.03!
        Me.GunaControlBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox6.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox6.IconSize = 15.0!
        Me.GunaControlBox6.Location = New System.Drawing.Point(9, 6)
        Me.GunaControlBox6.Name = "GunaControlBox6"
        Me.GunaControlBox6.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox6.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox6.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox6.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox6.TabIndex = 21
        '
        'market
        '
        Me.market.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.market.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.market.IconChar = CType(61562, FontAwesome.Sharp.IconChar)
        Me.market.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.market.IconSize = 28
        Me.market.Location = New System.Drawing.Point(940, 4)
        Me.market.Name = "market"
        Me.market.Size = New System.Drawing.Size(28, 29)
        Me.market.TabIndex = 24
        Me.market.TabStop = False
        '
        'ayarlar
        '
        Me.ayarlar.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ayarlar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ayarlar.IconChar = CType(61918, FontAwesome.Sharp.IconChar)
        Me.ayarlar.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.ayarlar.IconSize = 28
        Me.ayarlar.Location = New System.Drawing.Point(974, 4)
        Me.ayarlar.Name = "ayarlar"
        Me.ayarlar.Size = New System.Drawing.Size(28, 29)
        Me.ayarlar.TabIndex = 0
        Me.ayarlar.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1008, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'GunaControlBox1
        '
        Me.GunaControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox1.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox1.AnimationSpeed = 0.03!
        Me.GunaControlBox1.ControlBoxType = Guna.UI.WinForms.FormControlBoxType.MinimizeBox
        Me.GunaControlBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox1.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox1.IconSize = 15.0!
        Me.GunaControlBox1.Location = New System.Drawing.Point(32, 6)
        Me.GunaControlBox1.Name = "GunaControlBox1"
        Me.GunaControlBox1.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox1.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox1.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox1.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox1.TabIndex = 22
        '
        'GunaControlBox4
        '
        Me.GunaControlBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaControlBox4.AnimationHoverSpeed = 0.07!
        Me.GunaControlBox4.AnimationSpeed = 0.03!
        Me.GunaControlBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GunaControlBox4.IconColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.GunaControlBox4.IconSize = 15.0!
        Me.GunaControlBox4.Location = New System.Drawing.Point(9, 6)
        Me.GunaControlBox4.Name = "GunaControlBox4"
        Me.GunaControlBox4.OnHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.GunaControlBox4.OnHoverIconColor = System.Drawing.Color.White
        Me.GunaControlBox4.OnPressedColor = System.Drawing.Color.Black
        Me.GunaControlBox4.Size = New System.Drawing.Size(17, 18)
        Me.GunaControlBox4.TabIndex = 21
        '
        'Anamenuparca
        '
        Me.Anamenuparca.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Anamenuparca.Controls.Add(Me.Label5)
        Me.Anamenuparca.Controls.Add(Me.Label6)
        Me.Anamenuparca.Controls.Add(Me.Label2)
        Me.Anamenuparca.Controls.Add(Me.Label1)
        Me.Anamenuparca.Controls.Add(Me.PictureBox3)
        Me.Anamenuparca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Anamenuparca.Location = New System.Drawing.Point(0, 33)
        Me.Anamenuparca.Name = "Anamenuparca"
        Me.Anamenuparca.Size = New System.Drawing.Size(1054, 578)
        Me.Anamenuparca.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(554, 562)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "SampleDev"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(565, 547)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "From"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Yu Gothic UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(384, 231)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(358, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sağ Üsteki Panelden Yeni sekmeye Geçebilirsiniz"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Yu Gothic UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(477, 210)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "GChate Hoşgeldiniz"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(372, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(341, 271)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'GunaDragControl1
        '
        Me.GunaDragControl1.TargetControl = Me
        '
        'chat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1054, 611)
        Me.Controls.Add(Me.Anamenuparca)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GunaControlBox2)
        Me.Controls.Add(Me.GunaControlBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "chat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GChat"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.sohbet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ıconPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ıconPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.market, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ayarlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Anamenuparca.ResumeLayout(False)
        Me.Anamenuparca.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GunaElipse1 As Guna.UI.WinForms.GunaElipse
    Friend WithEvents GunaControlBox3 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents GunaControlBox2 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GunaControlBox1 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents GunaControlBox4 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents Anamenuparca As Panel
    Friend WithEvents ayarlar As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents market As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents sohbet As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents ıconPictureBox1 As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents ıconPictureBox2 As FontAwesome.Sharp.IconPictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GunaControlBox5 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents GunaControlBox6 As Guna.UI.WinForms.GunaControlBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GunaDragControl1 As Guna.UI.WinForms.GunaDragControl
End Class
