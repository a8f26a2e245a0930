<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class normal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(normal))
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.activatebutt = New System.Windows.Forms.Panel()
        Me.activatelab = New System.Windows.Forms.Label()
        Me.hrlab = New System.Windows.Forms.Label()
        Me.hrbox = New System.Windows.Forms.TextBox()
        Me.logofflab = New System.Windows.Forms.Label()
        Me.shudownlab = New System.Windows.Forms.Label()
        Me.logoffbutt = New System.Windows.Forms.PictureBox()
        Me.shutdownbutt = New System.Windows.Forms.PictureBox()
        Me.backbutt = New System.Windows.Forms.PictureBox()
        Me.nextbutt = New System.Windows.Forms.PictureBox()
        Me.minlab = New System.Windows.Forms.Label()
        Me.minbox = New System.Windows.Forms.TextBox()
        Me.restartbutt = New System.Windows.Forms.PictureBox()
        Me.restartlab = New System.Windows.Forms.Label()
        Me.Con = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.border = New System.Windows.Forms.Panel()
        Me.menubutt = New System.Windows.Forms.PictureBox()
        Me.name_lab = New System.Windows.Forms.Label()
        Me.closebutt = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.activatebutt.SuspendLayout()
        CType(Me.logoffbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shutdownbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nextbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.restartbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.border.SuspendLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.facebook_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.share_butt.SuspendLayout()
        CType(Me.share_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.youtube_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.twitter_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blogger_butt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'activatebutt
        '
        Me.activatebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.activatebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.activatebutt.Controls.Add(Me.activatelab)
        Me.activatebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.activatebutt.Location = New System.Drawing.Point(80, 243)
        Me.activatebutt.Name = "activatebutt"
        Me.activatebutt.Size = New System.Drawing.Size(337, 44)
        Me.activatebutt.TabIndex = 25
        '
        'activatelab
        '
        Me.activatelab.AutoSize = True
        Me.activatelab.BackColor = System.Drawing.Color.Transparent
        Me.activatelab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activatelab.ForeColor = System.Drawing.Color.White
        Me.activatelab.Location = New System.Drawing.Point(123, 6)
        Me.activatelab.Name = "activatelab"
        Me.activatelab.Size = New System.Drawing.Size(88, 30)
        Me.activatelab.TabIndex = 7
        Me.activatelab.Text = "Activate"
        '
        'hrlab
        '
        Me.hrlab.AutoSize = True
        Me.hrlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.hrlab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrlab.ForeColor = System.Drawing.Color.White
        Me.hrlab.Location = New System.Drawing.Point(152, 191)
        Me.hrlab.Name = "hrlab"
        Me.hrlab.Size = New System.Drawing.Size(46, 30)
        Me.hrlab.TabIndex = 24
        Me.hrlab.Text = "HR."
        '
        'hrbox
        '
        Me.hrbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.hrbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hrbox.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrbox.ForeColor = System.Drawing.Color.White
        Me.hrbox.Location = New System.Drawing.Point(80, 188)
        Me.hrbox.Name = "hrbox"
        Me.hrbox.Size = New System.Drawing.Size(120, 36)
        Me.hrbox.TabIndex = 21
        Me.hrbox.Text = "1"
        '
        'logofflab
        '
        Me.logofflab.AutoSize = True
        Me.logofflab.BackColor = System.Drawing.Color.Transparent
        Me.logofflab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logofflab.ForeColor = System.Drawing.Color.White
        Me.logofflab.Location = New System.Drawing.Point(228, 52)
        Me.logofflab.Name = "logofflab"
        Me.logofflab.Size = New System.Drawing.Size(52, 17)
        Me.logofflab.TabIndex = 29
        Me.logofflab.Text = "Log Off"
        '
        'shudownlab
        '
        Me.shudownlab.AutoSize = True
        Me.shudownlab.BackColor = System.Drawing.Color.Transparent
        Me.shudownlab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shudownlab.ForeColor = System.Drawing.Color.White
        Me.shudownlab.Location = New System.Drawing.Point(101, 52)
        Me.shudownlab.Name = "shudownlab"
        Me.shudownlab.Size = New System.Drawing.Size(65, 17)
        Me.shudownlab.TabIndex = 28
        Me.shudownlab.Text = "Shutdown"
        '
        'logoffbutt
        '
        Me.logoffbutt.BackColor = System.Drawing.Color.Transparent
        Me.logoffbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.logoffbutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.logoff
        Me.logoffbutt.Location = New System.Drawing.Point(205, 78)
        Me.logoffbutt.Name = "logoffbutt"
        Me.logoffbutt.Size = New System.Drawing.Size(91, 91)
        Me.logoffbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logoffbutt.TabIndex = 27
        Me.logoffbutt.TabStop = False
        '
        'shutdownbutt
        '
        Me.shutdownbutt.BackColor = System.Drawing.Color.Transparent
        Me.shutdownbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.shutdownbutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.shutdown_click2
        Me.shutdownbutt.Location = New System.Drawing.Point(85, 78)
        Me.shutdownbutt.Name = "shutdownbutt"
        Me.shutdownbutt.Size = New System.Drawing.Size(91, 91)
        Me.shutdownbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.shutdownbutt.TabIndex = 26
        Me.shutdownbutt.TabStop = False
        '
        'backbutt
        '
        Me.backbutt.BackColor = System.Drawing.Color.Transparent
        Me.backbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.backbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backbutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.back
        Me.backbutt.Location = New System.Drawing.Point(329, 187)
        Me.backbutt.Name = "backbutt"
        Me.backbutt.Size = New System.Drawing.Size(44, 38)
        Me.backbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.backbutt.TabIndex = 22
        Me.backbutt.TabStop = False
        '
        'nextbutt
        '
        Me.nextbutt.BackColor = System.Drawing.Color.Transparent
        Me.nextbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nextbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nextbutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources._next
        Me.nextbutt.Location = New System.Drawing.Point(373, 187)
        Me.nextbutt.Name = "nextbutt"
        Me.nextbutt.Size = New System.Drawing.Size(44, 38)
        Me.nextbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.nextbutt.TabIndex = 23
        Me.nextbutt.TabStop = False
        '
        'minlab
        '
        Me.minlab.AutoSize = True
        Me.minlab.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.minlab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minlab.ForeColor = System.Drawing.Color.White
        Me.minlab.Location = New System.Drawing.Point(267, 191)
        Me.minlab.Name = "minlab"
        Me.minlab.Size = New System.Drawing.Size(59, 30)
        Me.minlab.TabIndex = 31
        Me.minlab.Text = "MIN."
        '
        'minbox
        '
        Me.minbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.minbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.minbox.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minbox.ForeColor = System.Drawing.Color.White
        Me.minbox.Location = New System.Drawing.Point(206, 188)
        Me.minbox.Name = "minbox"
        Me.minbox.Size = New System.Drawing.Size(120, 36)
        Me.minbox.TabIndex = 30
        Me.minbox.Text = "0"
        '
        'restartbutt
        '
        Me.restartbutt.BackColor = System.Drawing.Color.Transparent
        Me.restartbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.restartbutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.restart
        Me.restartbutt.Location = New System.Drawing.Point(324, 78)
        Me.restartbutt.Name = "restartbutt"
        Me.restartbutt.Size = New System.Drawing.Size(91, 91)
        Me.restartbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.restartbutt.TabIndex = 32
        Me.restartbutt.TabStop = False
        '
        'restartlab
        '
        Me.restartlab.AutoSize = True
        Me.restartlab.BackColor = System.Drawing.Color.Transparent
        Me.restartlab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.restartlab.ForeColor = System.Drawing.Color.White
        Me.restartlab.Location = New System.Drawing.Point(344, 52)
        Me.restartlab.Name = "restartlab"
        Me.restartlab.Size = New System.Drawing.Size(49, 17)
        Me.restartlab.TabIndex = 33
        Me.restartlab.Text = "Restart"
        '
        'Con
        '
        Me.Con.Icon = CType(resources.GetObject("Con.Icon"), System.Drawing.Icon)
        Me.Con.Text = "Automatic Shutdown N"
        '
        'border
        '
        Me.border.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.border.Controls.Add(Me.menubutt)
        Me.border.Controls.Add(Me.name_lab)
        Me.border.Controls.Add(Me.closebutt)
        Me.border.Dock = System.Windows.Forms.DockStyle.Top
        Me.border.Location = New System.Drawing.Point(0, 0)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(500, 36)
        Me.border.TabIndex = 36
        '
        'menubutt
        '
        Me.menubutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.menubutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.menubutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.back_button2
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
        Me.name_lab.Size = New System.Drawing.Size(91, 17)
        Me.name_lab.TabIndex = 14
        Me.name_lab.Text = "Normal Mode"
        '
        'closebutt
        '
        Me.closebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.closebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closebutt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.closebutt1
        Me.closebutt.Location = New System.Drawing.Point(448, 0)
        Me.closebutt.Name = "closebutt"
        Me.closebutt.Size = New System.Drawing.Size(52, 36)
        Me.closebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.closebutt.TabIndex = 6
        Me.closebutt.TabStop = False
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
        Me.Panel1.Location = New System.Drawing.Point(0, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 28)
        Me.Panel1.TabIndex = 37
        '
        'creditlink
        '
        Me.creditlink.ActiveLinkColor = System.Drawing.Color.DodgerBlue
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
        Me.settinglink.ActiveLinkColor = System.Drawing.Color.DodgerBlue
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
        Me.updatelink.ActiveLinkColor = System.Drawing.Color.DodgerBlue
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
        Me.facebook_butt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.facebook24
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
        Me.share_pic.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.facebook24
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
        Me.youtube_butt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.Youtube20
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
        Me.twitter_butt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.twitter24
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
        Me.blogger_butt.Image = Global.Automatic_Shutdown_N.My.Resources.Resources.Blogger24
        Me.blogger_butt.Location = New System.Drawing.Point(204, 0)
        Me.blogger_butt.Name = "blogger_butt"
        Me.blogger_butt.Size = New System.Drawing.Size(30, 28)
        Me.blogger_butt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.blogger_butt.TabIndex = 64
        Me.blogger_butt.TabStop = False
        '
        'normal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 340)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.border)
        Me.Controls.Add(Me.restartlab)
        Me.Controls.Add(Me.restartbutt)
        Me.Controls.Add(Me.minlab)
        Me.Controls.Add(Me.minbox)
        Me.Controls.Add(Me.logofflab)
        Me.Controls.Add(Me.shudownlab)
        Me.Controls.Add(Me.logoffbutt)
        Me.Controls.Add(Me.shutdownbutt)
        Me.Controls.Add(Me.activatebutt)
        Me.Controls.Add(Me.hrlab)
        Me.Controls.Add(Me.nextbutt)
        Me.Controls.Add(Me.backbutt)
        Me.Controls.Add(Me.hrbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "normal"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Normal Mode"
        Me.activatebutt.ResumeLayout(False)
        Me.activatebutt.PerformLayout()
        CType(Me.logoffbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shutdownbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nextbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.restartbutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.border.ResumeLayout(False)
        Me.border.PerformLayout()
        CType(Me.menubutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.closebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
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
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents activatebutt As System.Windows.Forms.Panel
    Friend WithEvents activatelab As System.Windows.Forms.Label
    Friend WithEvents hrlab As System.Windows.Forms.Label
    Friend WithEvents hrbox As System.Windows.Forms.TextBox
    Friend WithEvents logofflab As System.Windows.Forms.Label
    Friend WithEvents shudownlab As System.Windows.Forms.Label
    Friend WithEvents logoffbutt As System.Windows.Forms.PictureBox
    Friend WithEvents shutdownbutt As System.Windows.Forms.PictureBox
    Friend WithEvents backbutt As System.Windows.Forms.PictureBox
    Friend WithEvents nextbutt As System.Windows.Forms.PictureBox
    Friend WithEvents minlab As System.Windows.Forms.Label
    Friend WithEvents minbox As System.Windows.Forms.TextBox
    Friend WithEvents restartbutt As System.Windows.Forms.PictureBox
    Friend WithEvents restartlab As System.Windows.Forms.Label
    Friend WithEvents Con As System.Windows.Forms.NotifyIcon
    Friend WithEvents border As System.Windows.Forms.Panel
    Friend WithEvents menubutt As System.Windows.Forms.PictureBox
    Friend WithEvents name_lab As System.Windows.Forms.Label
    Friend WithEvents closebutt As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents creditlink As System.Windows.Forms.LinkLabel
    Friend WithEvents settinglink As System.Windows.Forms.LinkLabel
    Friend WithEvents updatelink As System.Windows.Forms.LinkLabel
    Friend WithEvents facebook_butt As PictureBox
    Friend WithEvents share_butt As Panel
    Friend WithEvents share_lab As Label
    Friend WithEvents share_pic As PictureBox
    Friend WithEvents youtube_butt As PictureBox
    Friend WithEvents twitter_butt As PictureBox
    Friend WithEvents blogger_butt As PictureBox
End Class
