<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nuclear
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.nukemissile = New System.Windows.Forms.Panel()
        Me.nukesilo = New System.Windows.Forms.Panel()
        Me.deslab = New System.Windows.Forms.Label()
        Me.readybutt = New System.Windows.Forms.Panel()
        Me.readylab = New System.Windows.Forms.Label()
        Me.nukelab = New System.Windows.Forms.Label()
        Me.nukeblink = New System.Windows.Forms.Timer(Me.components)
        Me.slider = New System.Windows.Forms.Timer(Me.components)
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.minlab = New System.Windows.Forms.Label()
        Me.minbox = New System.Windows.Forms.TextBox()
        Me.hrlab = New System.Windows.Forms.Label()
        Me.nextbutt = New System.Windows.Forms.PictureBox()
        Me.backbutt = New System.Windows.Forms.PictureBox()
        Me.hrbox = New System.Windows.Forms.TextBox()
        Me.border = New System.Windows.Forms.Panel()
        Me.menubutt = New System.Windows.Forms.PictureBox()
        Me.name_lab = New System.Windows.Forms.Label()
        Me.closebutt = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.creditlink = New System.Windows.Forms.LinkLabel()
        Me.settinglink = New System.Windows.Forms.LinkLabel()
        Me.updatelink = New System.Windows.Forms.LinkLabel()
        Me.facebook_butt = New System.Windows.Forms.PictureBox()
        Me.share_butt = New System.Windows.Forms.Panel()
        Me.share_lab = New System.Windows.Forms.Label()
        Me.share_pic = New System.Windows.Forms.PictureBox()
        Me.youtube_butt = New System.Windows.Forms.PictureBox()
        Me.twitter_butt = New System.Windows.Forms.PictureBox()
        Me.blogger_butt = New System.Windows.Forms.PictureBox()
        Me.nukemissile.SuspendLayout()
        Me.nukesilo.SuspendLayout()
        Me.readybutt.SuspendLayout()
        CType(Me.nextbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.border.SuspendLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.facebook_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.share_butt.SuspendLayout()
        CType(Me.share_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.youtube_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.twitter_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blogger_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nukemissile
        '
        Me.nukemissile.BackgroundImage = My.Resources.Resources.NuclearMissile
        Me.nukemissile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nukemissile.Controls.Add(Me.nukesilo)
        Me.nukemissile.Controls.Add(Me.nukelab)
        Me.nukemissile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nukemissile.Location = New System.Drawing.Point(99, 181)
        Me.nukemissile.Name = "nukemissile"
        Me.nukemissile.Size = New System.Drawing.Size(300, 90)
        Me.nukemissile.TabIndex = 0
        '
        'nukesilo
        '
        Me.nukesilo.BackColor = System.Drawing.Color.Yellow
        Me.nukesilo.Controls.Add(Me.deslab)
        Me.nukesilo.Controls.Add(Me.readybutt)
        Me.nukesilo.Location = New System.Drawing.Point(0, 0)
        Me.nukesilo.Name = "nukesilo"
        Me.nukesilo.Size = New System.Drawing.Size(300, 90)
        Me.nukesilo.TabIndex = 1
        '
        'deslab
        '
        Me.deslab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deslab.AutoSize = True
        Me.deslab.BackColor = System.Drawing.Color.Transparent
        Me.deslab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deslab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.deslab.Location = New System.Drawing.Point(96, 67)
        Me.deslab.Name = "deslab"
        Me.deslab.Size = New System.Drawing.Size(103, 15)
        Me.deslab.TabIndex = 9
        Me.deslab.Text = "( Shutdown Only )"
        '
        'readybutt
        '
        Me.readybutt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.readybutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.readybutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.readybutt.Controls.Add(Me.readylab)
        Me.readybutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.readybutt.Location = New System.Drawing.Point(3, 8)
        Me.readybutt.Name = "readybutt"
        Me.readybutt.Size = New System.Drawing.Size(294, 48)
        Me.readybutt.TabIndex = 27
        '
        'readylab
        '
        Me.readylab.AutoSize = True
        Me.readylab.BackColor = System.Drawing.Color.Transparent
        Me.readylab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.readylab.ForeColor = System.Drawing.Color.White
        Me.readylab.Location = New System.Drawing.Point(111, 9)
        Me.readylab.Name = "readylab"
        Me.readylab.Size = New System.Drawing.Size(69, 30)
        Me.readylab.TabIndex = 7
        Me.readylab.Text = "Ready"
        '
        'nukelab
        '
        Me.nukelab.AutoSize = True
        Me.nukelab.BackColor = System.Drawing.Color.Transparent
        Me.nukelab.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nukelab.ForeColor = System.Drawing.Color.Black
        Me.nukelab.Location = New System.Drawing.Point(96, 27)
        Me.nukelab.Name = "nukelab"
        Me.nukelab.Size = New System.Drawing.Size(100, 32)
        Me.nukelab.TabIndex = 0
        Me.nukelab.Text = "Activate"
        '
        'nukeblink
        '
        Me.nukeblink.Interval = 500
        '
        'slider
        '
        Me.slider.Interval = 70
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'minlab
        '
        Me.minlab.AutoSize = True
        Me.minlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.minlab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minlab.ForeColor = System.Drawing.Color.White
        Me.minlab.Location = New System.Drawing.Point(295, 106)
        Me.minlab.Name = "minlab"
        Me.minlab.Size = New System.Drawing.Size(59, 30)
        Me.minlab.TabIndex = 37
        Me.minlab.Text = "MIN."
        '
        'minbox
        '
        Me.minbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.minbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.minbox.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minbox.ForeColor = System.Drawing.Color.White
        Me.minbox.Location = New System.Drawing.Point(194, 102)
        Me.minbox.Name = "minbox"
        Me.minbox.Size = New System.Drawing.Size(160, 39)
        Me.minbox.TabIndex = 36
        Me.minbox.Text = "0"
        Me.minbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hrlab
        '
        Me.hrlab.AutoSize = True
        Me.hrlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.hrlab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrlab.ForeColor = System.Drawing.Color.White
        Me.hrlab.Location = New System.Drawing.Point(140, 106)
        Me.hrlab.Name = "hrlab"
        Me.hrlab.Size = New System.Drawing.Size(46, 30)
        Me.hrlab.TabIndex = 35
        Me.hrlab.Text = "HR."
        '
        'nextbutt
        '
        Me.nextbutt.BackColor = System.Drawing.Color.Transparent
        Me.nextbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nextbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nextbutt.Image = My.Resources.Resources.next_click2
        Me.nextbutt.Location = New System.Drawing.Point(409, 100)
        Me.nextbutt.Name = "nextbutt"
        Me.nextbutt.Size = New System.Drawing.Size(48, 42)
        Me.nextbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.nextbutt.TabIndex = 34
        Me.nextbutt.TabStop = False
        '
        'backbutt
        '
        Me.backbutt.BackColor = System.Drawing.Color.Transparent
        Me.backbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.backbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backbutt.Image = My.Resources.Resources.back_click2
        Me.backbutt.Location = New System.Drawing.Point(361, 100)
        Me.backbutt.Name = "backbutt"
        Me.backbutt.Size = New System.Drawing.Size(48, 42)
        Me.backbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.backbutt.TabIndex = 33
        Me.backbutt.TabStop = False
        '
        'hrbox
        '
        Me.hrbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.hrbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hrbox.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrbox.ForeColor = System.Drawing.Color.White
        Me.hrbox.Location = New System.Drawing.Point(48, 102)
        Me.hrbox.Name = "hrbox"
        Me.hrbox.Size = New System.Drawing.Size(140, 39)
        Me.hrbox.TabIndex = 32
        Me.hrbox.Text = "1"
        Me.hrbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'border
        '
        Me.border.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.border.Controls.Add(Me.menubutt)
        Me.border.Controls.Add(Me.name_lab)
        Me.border.Controls.Add(Me.closebutt)
        Me.border.Dock = System.Windows.Forms.DockStyle.Top
        Me.border.Location = New System.Drawing.Point(0, 0)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(500, 36)
        Me.border.TabIndex = 42
        '
        'menubutt
        '
        Me.menubutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.menubutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.menubutt.Image = My.Resources.Resources.back_button2
        Me.menubutt.Location = New System.Drawing.Point(0, 0)
        Me.menubutt.Name = "menubutt"
        Me.menubutt.Size = New System.Drawing.Size(44, 36)
        Me.menubutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.menubutt.TabIndex = 15
        Me.menubutt.TabStop = False
        '
        'name_lab
        '
        Me.name_lab.AutoSize = True
        Me.name_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name_lab.ForeColor = System.Drawing.Color.White
        Me.name_lab.Location = New System.Drawing.Point(46, 10)
        Me.name_lab.Name = "name_lab"
        Me.name_lab.Size = New System.Drawing.Size(92, 17)
        Me.name_lab.TabIndex = 14
        Me.name_lab.Text = "Nuclear Mode"
        '
        'closebutt
        '
        Me.closebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.closebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closebutt.Image = My.Resources.Resources.closebutt1
        Me.closebutt.Location = New System.Drawing.Point(448, 0)
        Me.closebutt.Name = "closebutt"
        Me.closebutt.Size = New System.Drawing.Size(52, 36)
        Me.closebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.closebutt.TabIndex = 6
        Me.closebutt.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel2.Controls.Add(Me.creditlink)
        Me.Panel2.Controls.Add(Me.settinglink)
        Me.Panel2.Controls.Add(Me.updatelink)
        Me.Panel2.Controls.Add(Me.facebook_butt)
        Me.Panel2.Controls.Add(Me.share_butt)
        Me.Panel2.Controls.Add(Me.youtube_butt)
        Me.Panel2.Controls.Add(Me.twitter_butt)
        Me.Panel2.Controls.Add(Me.blogger_butt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 312)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 28)
        Me.Panel2.TabIndex = 43
        '
        'creditlink
        '
        Me.creditlink.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.creditlink.AutoSize = True
        Me.creditlink.BackColor = System.Drawing.Color.Transparent
        Me.creditlink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditlink.LinkColor = System.Drawing.Color.White
        Me.creditlink.Location = New System.Drawing.Point(425, 7)
        Me.creditlink.Name = "creditlink"
        Me.creditlink.Size = New System.Drawing.Size(63, 13)
        Me.creditlink.TabIndex = 13
        Me.creditlink.TabStop = True
        Me.creditlink.Text = "Contact Us"
        '
        'settinglink
        '
        Me.settinglink.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.settinglink.AutoSize = True
        Me.settinglink.BackColor = System.Drawing.Color.Transparent
        Me.settinglink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settinglink.LinkColor = System.Drawing.Color.White
        Me.settinglink.Location = New System.Drawing.Point(314, 7)
        Me.settinglink.Name = "settinglink"
        Me.settinglink.Size = New System.Drawing.Size(49, 13)
        Me.settinglink.TabIndex = 12
        Me.settinglink.TabStop = True
        Me.settinglink.Text = "Settings"
        '
        'updatelink
        '
        Me.updatelink.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.updatelink.AutoSize = True
        Me.updatelink.BackColor = System.Drawing.Color.Transparent
        Me.updatelink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatelink.LinkColor = System.Drawing.Color.White
        Me.updatelink.Location = New System.Drawing.Point(369, 7)
        Me.updatelink.Name = "updatelink"
        Me.updatelink.Size = New System.Drawing.Size(50, 13)
        Me.updatelink.TabIndex = 10
        Me.updatelink.TabStop = True
        Me.updatelink.Text = "Updates"
        '
        'facebook_butt
        '
        Me.facebook_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.facebook_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.facebook_butt.Image = My.Resources.Resources.facebook24
        Me.facebook_butt.Location = New System.Drawing.Point(174, 0)
        Me.facebook_butt.Name = "facebook_butt"
        Me.facebook_butt.Size = New System.Drawing.Size(30, 28)
        Me.facebook_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.facebook_butt.TabIndex = 66
        Me.facebook_butt.TabStop = False
        '
        'share_butt
        '
        Me.share_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.share_butt.Controls.Add(Me.share_lab)
        Me.share_butt.Controls.Add(Me.share_pic)
        Me.share_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.share_butt.Location = New System.Drawing.Point(0, 0)
        Me.share_butt.Name = "share_butt"
        Me.share_butt.Size = New System.Drawing.Size(144, 28)
        Me.share_butt.TabIndex = 62
        '
        'share_lab
        '
        Me.share_lab.AutoSize = True
        Me.share_lab.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.share_lab.ForeColor = System.Drawing.Color.White
        Me.share_lab.Location = New System.Drawing.Point(24, 8)
        Me.share_lab.Name = "share_lab"
        Me.share_lab.Size = New System.Drawing.Size(116, 13)
        Me.share_lab.TabIndex = 57
        Me.share_lab.Text = "Share To Your Friends"
        '
        'share_pic
        '
        Me.share_pic.Image = My.Resources.Resources.facebook24
        Me.share_pic.Location = New System.Drawing.Point(0, 0)
        Me.share_pic.Name = "share_pic"
        Me.share_pic.Size = New System.Drawing.Size(24, 28)
        Me.share_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.share_pic.TabIndex = 57
        Me.share_pic.TabStop = False
        '
        'youtube_butt
        '
        Me.youtube_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.youtube_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.youtube_butt.Image = My.Resources.Resources.Youtube20
        Me.youtube_butt.Location = New System.Drawing.Point(234, 0)
        Me.youtube_butt.Name = "youtube_butt"
        Me.youtube_butt.Size = New System.Drawing.Size(30, 28)
        Me.youtube_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.youtube_butt.TabIndex = 65
        Me.youtube_butt.TabStop = False
        '
        'twitter_butt
        '
        Me.twitter_butt.BackColor = System.Drawing.Color.DodgerBlue
        Me.twitter_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twitter_butt.Image = My.Resources.Resources.twitter24
        Me.twitter_butt.Location = New System.Drawing.Point(144, 0)
        Me.twitter_butt.Name = "twitter_butt"
        Me.twitter_butt.Size = New System.Drawing.Size(30, 28)
        Me.twitter_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.twitter_butt.TabIndex = 63
        Me.twitter_butt.TabStop = False
        '
        'blogger_butt
        '
        Me.blogger_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.blogger_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blogger_butt.Image = My.Resources.Resources.Blogger24
        Me.blogger_butt.Location = New System.Drawing.Point(204, 0)
        Me.blogger_butt.Name = "blogger_butt"
        Me.blogger_butt.Size = New System.Drawing.Size(30, 28)
        Me.blogger_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.blogger_butt.TabIndex = 64
        Me.blogger_butt.TabStop = False
        '
        'nuclear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(500, 340)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.border)
        Me.Controls.Add(Me.minlab)
        Me.Controls.Add(Me.minbox)
        Me.Controls.Add(Me.hrlab)
        Me.Controls.Add(Me.nextbutt)
        Me.Controls.Add(Me.backbutt)
        Me.Controls.Add(Me.hrbox)
        Me.Controls.Add(Me.nukemissile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "nuclear"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuclear Mode"
        Me.nukemissile.ResumeLayout(False)
        Me.nukemissile.PerformLayout()
        Me.nukesilo.ResumeLayout(False)
        Me.nukesilo.PerformLayout()
        Me.readybutt.ResumeLayout(False)
        Me.readybutt.PerformLayout()
        CType(Me.nextbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backbutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.border.ResumeLayout(False)
        Me.border.PerformLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.facebook_butt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.share_butt.ResumeLayout(False)
        Me.share_butt.PerformLayout()
        CType(Me.share_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.youtube_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.twitter_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blogger_butt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nukemissile As System.Windows.Forms.Panel
    Friend WithEvents nukelab As System.Windows.Forms.Label
    Friend WithEvents nukeblink As System.Windows.Forms.Timer
    Friend WithEvents nukesilo As System.Windows.Forms.Panel
    Friend WithEvents slider As System.Windows.Forms.Timer
    Friend WithEvents readybutt As System.Windows.Forms.Panel
    Friend WithEvents readylab As System.Windows.Forms.Label
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents deslab As System.Windows.Forms.Label
    Friend WithEvents minlab As Windows.Forms.Label
    Friend WithEvents minbox As Windows.Forms.TextBox
    Friend WithEvents hrlab As Windows.Forms.Label
    Friend WithEvents nextbutt As Windows.Forms.PictureBox
    Friend WithEvents backbutt As Windows.Forms.PictureBox
    Friend WithEvents hrbox As Windows.Forms.TextBox
    Friend WithEvents border As Windows.Forms.Panel
    Friend WithEvents menubutt As Windows.Forms.PictureBox
    Friend WithEvents name_lab As Windows.Forms.Label
    Friend WithEvents closebutt As Windows.Forms.PictureBox
    Friend WithEvents Panel2 As Windows.Forms.Panel
    Friend WithEvents creditlink As System.Windows.Forms.LinkLabel
    Friend WithEvents settinglink As System.Windows.Forms.LinkLabel
    Friend WithEvents updatelink As System.Windows.Forms.LinkLabel
    Friend WithEvents facebook_butt As Windows.Forms.PictureBox
    Friend WithEvents share_butt As Windows.Forms.Panel
    Friend WithEvents share_lab As Windows.Forms.Label
    Friend WithEvents share_pic As Windows.Forms.PictureBox
    Friend WithEvents youtube_butt As Windows.Forms.PictureBox
    Friend WithEvents twitter_butt As Windows.Forms.PictureBox
    Friend WithEvents blogger_butt As Windows.Forms.PictureBox
End Class
