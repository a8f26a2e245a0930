<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Gamer_butt = New System.Windows.Forms.PictureBox()
        Me.normal_butt = New System.Windows.Forms.PictureBox()
        Me.Nuclear_Butt = New System.Windows.Forms.PictureBox()
        Me.gamerlab = New System.Windows.Forms.Label()
        Me.normallab = New System.Windows.Forms.Label()
        Me.nuclearlab = New System.Windows.Forms.Label()
        Me.closebutt = New System.Windows.Forms.PictureBox()
        Me.border = New System.Windows.Forms.Panel()
        Me.menubutt = New System.Windows.Forms.PictureBox()
        Me.name_lab = New System.Windows.Forms.Label()
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.gamertime = New System.Windows.Forms.Timer(Me.components)
        Me.counter = New System.Windows.Forms.Timer(Me.components)
        Me.normaltime = New System.Windows.Forms.Timer(Me.components)
        Me.nucleartime = New System.Windows.Forms.Timer(Me.components)
        Me.langbox = New System.Windows.Forms.TextBox()
        Me.creditlink = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.settinglink = New System.Windows.Forms.LinkLabel()
        Me.updatelink = New System.Windows.Forms.LinkLabel()
        Me.facebook_butt = New System.Windows.Forms.PictureBox()
        Me.share_butt = New System.Windows.Forms.Panel()
        Me.share_lab = New System.Windows.Forms.Label()
        Me.share_pic = New System.Windows.Forms.PictureBox()
        Me.youtube_butt = New System.Windows.Forms.PictureBox()
        Me.twitter_butt = New System.Windows.Forms.PictureBox()
        Me.blogger_butt = New System.Windows.Forms.PictureBox()
        Me.describer = New System.Windows.Forms.ToolTip(Me.components)
        Me.version = New System.Windows.Forms.Label()
        Me.delayer = New System.Windows.Forms.Timer(Me.components)
        Me.menu_con = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Gamer_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Normal_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nuclear_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Settings_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdates_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactUs_con = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Close_con = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Gamer_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.normal_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nuclear_Butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.border.SuspendLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.facebook_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.share_butt.SuspendLayout()
        CType(Me.share_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.youtube_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.twitter_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blogger_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu_con.SuspendLayout()
        Me.SuspendLayout()
        '
        'Gamer_butt
        '
        Me.Gamer_butt.BackColor = System.Drawing.Color.Transparent
        Me.Gamer_butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Gamer_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gamer_butt.Image = My.Resources.Resources.Gamer_Terminator_Mode
        Me.Gamer_butt.Location = New System.Drawing.Point(22, 69)
        Me.Gamer_butt.Name = "Gamer_butt"
        Me.Gamer_butt.Size = New System.Drawing.Size(128, 128)
        Me.Gamer_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Gamer_butt.TabIndex = 0
        Me.Gamer_butt.TabStop = False
        '
        'normal_butt
        '
        Me.normal_butt.BackColor = System.Drawing.Color.Transparent
        Me.normal_butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.normal_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.normal_butt.Image = My.Resources.Resources.NormalMode
        Me.normal_butt.Location = New System.Drawing.Point(176, 69)
        Me.normal_butt.Name = "normal_butt"
        Me.normal_butt.Size = New System.Drawing.Size(128, 128)
        Me.normal_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.normal_butt.TabIndex = 1
        Me.normal_butt.TabStop = False
        '
        'Nuclear_Butt
        '
        Me.Nuclear_Butt.BackColor = System.Drawing.Color.Transparent
        Me.Nuclear_Butt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Nuclear_Butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nuclear_Butt.Image = My.Resources.Resources.NuclearMode
        Me.Nuclear_Butt.Location = New System.Drawing.Point(328, 69)
        Me.Nuclear_Butt.Name = "Nuclear_Butt"
        Me.Nuclear_Butt.Size = New System.Drawing.Size(128, 128)
        Me.Nuclear_Butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Nuclear_Butt.TabIndex = 2
        Me.Nuclear_Butt.TabStop = False
        '
        'gamerlab
        '
        Me.gamerlab.AutoSize = True
        Me.gamerlab.BackColor = System.Drawing.Color.Transparent
        Me.gamerlab.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gamerlab.ForeColor = System.Drawing.Color.White
        Me.gamerlab.Location = New System.Drawing.Point(22, 210)
        Me.gamerlab.Name = "gamerlab"
        Me.gamerlab.Size = New System.Drawing.Size(130, 13)
        Me.gamerlab.TabIndex = 3
        Me.gamerlab.Text = "Gamer Terminator Mode"
        '
        'normallab
        '
        Me.normallab.AutoSize = True
        Me.normallab.BackColor = System.Drawing.Color.Transparent
        Me.normallab.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.normallab.ForeColor = System.Drawing.Color.White
        Me.normallab.Location = New System.Drawing.Point(201, 210)
        Me.normallab.Name = "normallab"
        Me.normallab.Size = New System.Drawing.Size(77, 13)
        Me.normallab.TabIndex = 4
        Me.normallab.Text = "Normal Mode"
        '
        'nuclearlab
        '
        Me.nuclearlab.AutoSize = True
        Me.nuclearlab.BackColor = System.Drawing.Color.Transparent
        Me.nuclearlab.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nuclearlab.ForeColor = System.Drawing.Color.White
        Me.nuclearlab.Location = New System.Drawing.Point(351, 210)
        Me.nuclearlab.Name = "nuclearlab"
        Me.nuclearlab.Size = New System.Drawing.Size(79, 13)
        Me.nuclearlab.TabIndex = 5
        Me.nuclearlab.Text = "Nuclear Mode"
        '
        'closebutt
        '
        Me.closebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.closebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closebutt.Image = My.Resources.Resources.closebutt_2
        Me.closebutt.Location = New System.Drawing.Point(428, 0)
        Me.closebutt.Name = "closebutt"
        Me.closebutt.Size = New System.Drawing.Size(52, 36)
        Me.closebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.closebutt.TabIndex = 6
        Me.closebutt.TabStop = False
        '
        'border
        '
        Me.border.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.border.Controls.Add(Me.menubutt)
        Me.border.Controls.Add(Me.name_lab)
        Me.border.Controls.Add(Me.closebutt)
        Me.border.Dock = System.Windows.Forms.DockStyle.Top
        Me.border.Location = New System.Drawing.Point(0, 0)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(480, 36)
        Me.border.TabIndex = 7
        '
        'menubutt
        '
        Me.menubutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.menubutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.menubutt.Image = My.Resources.Resources.menu_button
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
        Me.name_lab.Location = New System.Drawing.Point(46, 10)
        Me.name_lab.Name = "name_lab"
        Me.name_lab.Size = New System.Drawing.Size(141, 17)
        Me.name_lab.TabIndex = 14
        Me.name_lab.Text = "Automatic Shutdown N"
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'langbox
        '
        Me.langbox.Location = New System.Drawing.Point(19, 38)
        Me.langbox.Multiline = True
        Me.langbox.Name = "langbox"
        Me.langbox.Size = New System.Drawing.Size(39, 20)
        Me.langbox.TabIndex = 8
        Me.langbox.Visible = False
        '
        'creditlink
        '
        Me.creditlink.ActiveLinkColor = System.Drawing.Color.Lime
        Me.creditlink.AutoSize = True
        Me.creditlink.BackColor = System.Drawing.Color.Transparent
        Me.creditlink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditlink.LinkColor = System.Drawing.Color.White
        Me.creditlink.Location = New System.Drawing.Point(405, 7)
        Me.creditlink.Name = "creditlink"
        Me.creditlink.Size = New System.Drawing.Size(63, 13)
        Me.creditlink.TabIndex = 13
        Me.creditlink.TabStop = True
        Me.creditlink.Text = "Contact Us"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel1.Controls.Add(Me.creditlink)
        Me.Panel1.Controls.Add(Me.settinglink)
        Me.Panel1.Controls.Add(Me.updatelink)
        Me.Panel1.Controls.Add(Me.facebook_butt)
        Me.Panel1.Controls.Add(Me.share_butt)
        Me.Panel1.Controls.Add(Me.youtube_butt)
        Me.Panel1.Controls.Add(Me.twitter_butt)
        Me.Panel1.Controls.Add(Me.blogger_butt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 262)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 28)
        Me.Panel1.TabIndex = 14
        '
        'settinglink
        '
        Me.settinglink.ActiveLinkColor = System.Drawing.Color.Lime
        Me.settinglink.AutoSize = True
        Me.settinglink.BackColor = System.Drawing.Color.Transparent
        Me.settinglink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settinglink.LinkColor = System.Drawing.Color.White
        Me.settinglink.Location = New System.Drawing.Point(294, 7)
        Me.settinglink.Name = "settinglink"
        Me.settinglink.Size = New System.Drawing.Size(49, 13)
        Me.settinglink.TabIndex = 12
        Me.settinglink.TabStop = True
        Me.settinglink.Text = "Settings"
        '
        'updatelink
        '
        Me.updatelink.ActiveLinkColor = System.Drawing.Color.Lime
        Me.updatelink.AutoSize = True
        Me.updatelink.BackColor = System.Drawing.Color.Transparent
        Me.updatelink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatelink.LinkColor = System.Drawing.Color.White
        Me.updatelink.Location = New System.Drawing.Point(349, 7)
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
        Me.describer.SetToolTip(Me.facebook_butt, "Our Facebook Page")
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
        Me.describer.SetToolTip(Me.youtube_butt, "Our Youtube Channel")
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
        Me.describer.SetToolTip(Me.twitter_butt, "Our Developer Twitter")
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
        Me.describer.SetToolTip(Me.blogger_butt, "Our Website")
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.BackColor = System.Drawing.Color.Transparent
        Me.version.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.version.ForeColor = System.Drawing.Color.White
        Me.version.Location = New System.Drawing.Point(428, 237)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(40, 13)
        Me.version.TabIndex = 28
        Me.version.Text = "2.6.0.0"
        Me.version.Visible = False
        '
        'menu_con
        '
        Me.menu_con.BackColor = System.Drawing.Color.WhiteSmoke
        Me.menu_con.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gamer_con, Me.Normal_con, Me.Nuclear_con, Me.ToolStripMenuItem2, Me.Settings_con, Me.CheckForUpdates_con, Me.ContactUs_con, Me.ToolStripMenuItem3, Me.Close_con})
        Me.menu_con.Name = "menu_con"
        Me.menu_con.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu_con.Size = New System.Drawing.Size(229, 248)
        '
        'Gamer_con
        '
        Me.Gamer_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gamer_con.Image = My.Resources.Resources.Gamer_Terminator_Mode24
        Me.Gamer_con.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Gamer_con.Name = "Gamer_con"
        Me.Gamer_con.Size = New System.Drawing.Size(228, 30)
        Me.Gamer_con.Text = "Gamer Terminator Mode"
        '
        'Normal_con
        '
        Me.Normal_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Normal_con.Image = My.Resources.Resources.NormalMode24
        Me.Normal_con.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Normal_con.Name = "Normal_con"
        Me.Normal_con.Size = New System.Drawing.Size(228, 30)
        Me.Normal_con.Text = "Normal Mode"
        '
        'Nuclear_con
        '
        Me.Nuclear_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nuclear_con.Image = My.Resources.Resources.NuclearMode20
        Me.Nuclear_con.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Nuclear_con.Name = "Nuclear_con"
        Me.Nuclear_con.Size = New System.Drawing.Size(228, 30)
        Me.Nuclear_con.Text = "Nuclear Mode"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(225, 6)
        '
        'Settings_con
        '
        Me.Settings_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_con.Name = "Settings_con"
        Me.Settings_con.Size = New System.Drawing.Size(228, 30)
        Me.Settings_con.Text = "Settings"
        '
        'CheckForUpdates_con
        '
        Me.CheckForUpdates_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForUpdates_con.Name = "CheckForUpdates_con"
        Me.CheckForUpdates_con.Size = New System.Drawing.Size(228, 30)
        Me.CheckForUpdates_con.Text = "Check for Updates"
        '
        'ContactUs_con
        '
        Me.ContactUs_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactUs_con.Name = "ContactUs_con"
        Me.ContactUs_con.Size = New System.Drawing.Size(228, 30)
        Me.ContactUs_con.Text = "Contact Us"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(225, 6)
        '
        'Close_con
        '
        Me.Close_con.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_con.Name = "Close_con"
        Me.Close_con.Size = New System.Drawing.Size(228, 30)
        Me.Close_con.Text = "Close"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(480, 290)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.langbox)
        Me.Controls.Add(Me.border)
        Me.Controls.Add(Me.nuclearlab)
        Me.Controls.Add(Me.normallab)
        Me.Controls.Add(Me.gamerlab)
        Me.Controls.Add(Me.Nuclear_Butt)
        Me.Controls.Add(Me.normal_butt)
        Me.Controls.Add(Me.Gamer_butt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Automatic Shutdown G2"
        CType(Me.Gamer_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.normal_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nuclear_Butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.border.ResumeLayout(False)
        Me.border.PerformLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.facebook_butt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.share_butt.ResumeLayout(False)
        Me.share_butt.PerformLayout()
        CType(Me.share_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.youtube_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.twitter_butt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blogger_butt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu_con.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Gamer_butt As System.Windows.Forms.PictureBox
    Friend WithEvents normal_butt As System.Windows.Forms.PictureBox
    Friend WithEvents Nuclear_Butt As System.Windows.Forms.PictureBox
    Friend WithEvents gamerlab As System.Windows.Forms.Label
    Friend WithEvents normallab As System.Windows.Forms.Label
    Friend WithEvents nuclearlab As System.Windows.Forms.Label
    Friend WithEvents closebutt As System.Windows.Forms.PictureBox
    Friend WithEvents border As System.Windows.Forms.Panel
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents gamertime As System.Windows.Forms.Timer
    Friend WithEvents counter As System.Windows.Forms.Timer
    Friend WithEvents normaltime As System.Windows.Forms.Timer
    Friend WithEvents nucleartime As System.Windows.Forms.Timer
    Friend WithEvents langbox As System.Windows.Forms.TextBox
    Friend WithEvents creditlink As System.Windows.Forms.LinkLabel
    Friend WithEvents name_lab As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents facebook_butt As System.Windows.Forms.PictureBox
    Friend WithEvents share_butt As System.Windows.Forms.Panel
    Friend WithEvents share_lab As System.Windows.Forms.Label
    Friend WithEvents share_pic As System.Windows.Forms.PictureBox
    Friend WithEvents youtube_butt As System.Windows.Forms.PictureBox
    Friend WithEvents twitter_butt As System.Windows.Forms.PictureBox
    Friend WithEvents blogger_butt As System.Windows.Forms.PictureBox
    Friend WithEvents menubutt As System.Windows.Forms.PictureBox
    Friend WithEvents settinglink As System.Windows.Forms.LinkLabel
    Friend WithEvents updatelink As System.Windows.Forms.LinkLabel
    Friend WithEvents describer As System.Windows.Forms.ToolTip
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents delayer As System.Windows.Forms.Timer
    Friend WithEvents menu_con As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Gamer_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Normal_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Nuclear_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Settings_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdates_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactUs_con As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Close_con As System.Windows.Forms.ToolStripMenuItem

End Class
