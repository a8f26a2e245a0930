<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Credit))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.namelab = New System.Windows.Forms.Label()
        Me.hidebutt = New System.Windows.Forms.PictureBox()
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.productdes = New System.Windows.Forms.Label()
        Me.dev_fb_butt = New System.Windows.Forms.Panel()
        Me.dev_fb_lab = New System.Windows.Forms.Label()
        Me.dev_fb_pic = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dev_twitter_butt = New System.Windows.Forms.Panel()
        Me.dev_twitter_lab = New System.Windows.Forms.Label()
        Me.dev_twitter_pic = New System.Windows.Forms.PictureBox()
        Me.calldes = New System.Windows.Forms.Label()
        Me.contact_dev = New System.Windows.Forms.Label()
        Me.bloglink = New System.Windows.Forms.LinkLabel()
        Me.melrolin_logo = New System.Windows.Forms.PictureBox()
        Me.webdes = New System.Windows.Forms.Label()
        Me.contact_us = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fb_butt = New System.Windows.Forms.Panel()
        Me.fb_lab = New System.Windows.Forms.Label()
        Me.fb_pic = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.blogger_butt = New System.Windows.Forms.Panel()
        Me.blogger_lab = New System.Windows.Forms.Label()
        Me.blogger_pic = New System.Windows.Forms.PictureBox()
        Me.youtube_butt = New System.Windows.Forms.Panel()
        Me.youtube_lab = New System.Windows.Forms.Label()
        Me.youtube_pic = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dev_fb_butt.SuspendLayout()
        CType(Me.dev_fb_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dev_twitter_butt.SuspendLayout()
        CType(Me.dev_twitter_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.melrolin_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fb_butt.SuspendLayout()
        CType(Me.fb_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.blogger_butt.SuspendLayout()
        CType(Me.blogger_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.youtube_butt.SuspendLayout()
        CType(Me.youtube_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(489, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 410)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 409)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(489, 1)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(489, 1)
        Me.Panel3.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 408)
        Me.Panel4.TabIndex = 1
        '
        'namelab
        '
        Me.namelab.AutoSize = True
        Me.namelab.BackColor = System.Drawing.Color.Transparent
        Me.namelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelab.Location = New System.Drawing.Point(8, 9)
        Me.namelab.Name = "namelab"
        Me.namelab.Size = New System.Drawing.Size(177, 21)
        Me.namelab.TabIndex = 37
        Me.namelab.Text = "Abouts and Contact Info"
        '
        'hidebutt
        '
        Me.hidebutt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hidebutt.BackColor = System.Drawing.Color.Transparent
        Me.hidebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hidebutt.Image = My.Resources.Resources.hide
        Me.hidebutt.Location = New System.Drawing.Point(441, 1)
        Me.hidebutt.Name = "hidebutt"
        Me.hidebutt.Size = New System.Drawing.Size(48, 40)
        Me.hidebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.hidebutt.TabIndex = 36
        Me.hidebutt.TabStop = False
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.productdes)
        Me.Panel5.Location = New System.Drawing.Point(1, 41)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(488, 74)
        Me.Panel5.TabIndex = 94
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(311, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 60)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Automatic Shutdown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 2.6.0.0 (N)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright © 2016 Trialati" & _
    "on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights Reserved."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Image = My.Resources.Resources.Automatic_Shutdown_G2_Icon48
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'productdes
        '
        Me.productdes.AutoSize = True
        Me.productdes.BackColor = System.Drawing.Color.Transparent
        Me.productdes.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.productdes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.productdes.Location = New System.Drawing.Point(69, 21)
        Me.productdes.Name = "productdes"
        Me.productdes.Size = New System.Drawing.Size(207, 25)
        Me.productdes.TabIndex = 71
        Me.productdes.Text = "Automatic Shutdown N"
        '
        'dev_fb_butt
        '
        Me.dev_fb_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.dev_fb_butt.Controls.Add(Me.dev_fb_lab)
        Me.dev_fb_butt.Controls.Add(Me.dev_fb_pic)
        Me.dev_fb_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dev_fb_butt.Location = New System.Drawing.Point(267, 236)
        Me.dev_fb_butt.Name = "dev_fb_butt"
        Me.dev_fb_butt.Size = New System.Drawing.Size(185, 36)
        Me.dev_fb_butt.TabIndex = 148
        '
        'dev_fb_lab
        '
        Me.dev_fb_lab.AutoSize = True
        Me.dev_fb_lab.BackColor = System.Drawing.Color.Transparent
        Me.dev_fb_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dev_fb_lab.ForeColor = System.Drawing.Color.White
        Me.dev_fb_lab.Location = New System.Drawing.Point(12, 9)
        Me.dev_fb_lab.Name = "dev_fb_lab"
        Me.dev_fb_lab.Size = New System.Drawing.Size(124, 17)
        Me.dev_fb_lab.TabIndex = 23
        Me.dev_fb_lab.Text = "Follow on Facebook"
        '
        'dev_fb_pic
        '
        Me.dev_fb_pic.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.dev_fb_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dev_fb_pic.Image = CType(resources.GetObject("dev_fb_pic.Image"), System.Drawing.Image)
        Me.dev_fb_pic.Location = New System.Drawing.Point(149, 0)
        Me.dev_fb_pic.Name = "dev_fb_pic"
        Me.dev_fb_pic.Size = New System.Drawing.Size(36, 36)
        Me.dev_fb_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.dev_fb_pic.TabIndex = 18
        Me.dev_fb_pic.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label8.Location = New System.Drawing.Point(264, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 30)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "Privilor Ralnotor " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(lorlerix evnera)"
        '
        'dev_twitter_butt
        '
        Me.dev_twitter_butt.BackColor = System.Drawing.Color.DodgerBlue
        Me.dev_twitter_butt.Controls.Add(Me.dev_twitter_lab)
        Me.dev_twitter_butt.Controls.Add(Me.dev_twitter_pic)
        Me.dev_twitter_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dev_twitter_butt.Location = New System.Drawing.Point(267, 280)
        Me.dev_twitter_butt.Name = "dev_twitter_butt"
        Me.dev_twitter_butt.Size = New System.Drawing.Size(185, 36)
        Me.dev_twitter_butt.TabIndex = 149
        '
        'dev_twitter_lab
        '
        Me.dev_twitter_lab.AutoSize = True
        Me.dev_twitter_lab.BackColor = System.Drawing.Color.Transparent
        Me.dev_twitter_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dev_twitter_lab.ForeColor = System.Drawing.Color.White
        Me.dev_twitter_lab.Location = New System.Drawing.Point(12, 9)
        Me.dev_twitter_lab.Name = "dev_twitter_lab"
        Me.dev_twitter_lab.Size = New System.Drawing.Size(106, 17)
        Me.dev_twitter_lab.TabIndex = 23
        Me.dev_twitter_lab.Text = "Follow on Twitter"
        '
        'dev_twitter_pic
        '
        Me.dev_twitter_pic.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.dev_twitter_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dev_twitter_pic.Image = My.Resources.Resources.twitter24
        Me.dev_twitter_pic.Location = New System.Drawing.Point(149, 0)
        Me.dev_twitter_pic.Name = "dev_twitter_pic"
        Me.dev_twitter_pic.Size = New System.Drawing.Size(36, 36)
        Me.dev_twitter_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.dev_twitter_pic.TabIndex = 20
        Me.dev_twitter_pic.TabStop = False
        '
        'calldes
        '
        Me.calldes.AutoSize = True
        Me.calldes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calldes.Location = New System.Drawing.Point(264, 203)
        Me.calldes.Name = "calldes"
        Me.calldes.Size = New System.Drawing.Size(175, 15)
        Me.calldes.TabIndex = 147
        Me.calldes.Text = "Call Developer : +00 555 010 000"
        '
        'contact_dev
        '
        Me.contact_dev.AutoSize = True
        Me.contact_dev.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contact_dev.Location = New System.Drawing.Point(263, 130)
        Me.contact_dev.Name = "contact_dev"
        Me.contact_dev.Size = New System.Drawing.Size(133, 20)
        Me.contact_dev.TabIndex = 145
        Me.contact_dev.Text = "Contact Developer"
        '
        'bloglink
        '
        Me.bloglink.AutoSize = True
        Me.bloglink.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bloglink.LinkColor = System.Drawing.Color.Teal
        Me.bloglink.Location = New System.Drawing.Point(87, 203)
        Me.bloglink.Name = "bloglink"
        Me.bloglink.Size = New System.Drawing.Size(131, 15)
        Me.bloglink.TabIndex = 144
        Me.bloglink.TabStop = True
        Me.bloglink.Text = "software-blog.example"
        '
        'melrolin_logo
        '
        Me.melrolin_logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.melrolin_logo.Image = My.Resources.Resources.melrolin_longlogo_black
        Me.melrolin_logo.Location = New System.Drawing.Point(267, 324)
        Me.melrolin_logo.Name = "melrolin_logo"
        Me.melrolin_logo.Size = New System.Drawing.Size(185, 36)
        Me.melrolin_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.melrolin_logo.TabIndex = 136
        Me.melrolin_logo.TabStop = False
        '
        'webdes
        '
        Me.webdes.AutoSize = True
        Me.webdes.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webdes.Location = New System.Drawing.Point(33, 203)
        Me.webdes.Name = "webdes"
        Me.webdes.Size = New System.Drawing.Size(52, 15)
        Me.webdes.TabIndex = 143
        Me.webdes.Text = "Website:"
        '
        'contact_us
        '
        Me.contact_us.AutoSize = True
        Me.contact_us.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contact_us.Location = New System.Drawing.Point(32, 130)
        Me.contact_us.Name = "contact_us"
        Me.contact_us.Size = New System.Drawing.Size(80, 20)
        Me.contact_us.TabIndex = 137
        Me.contact_us.Text = "Contact Us"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 15)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "E-mail :"
        '
        'fb_butt
        '
        Me.fb_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.fb_butt.Controls.Add(Me.fb_lab)
        Me.fb_butt.Controls.Add(Me.fb_pic)
        Me.fb_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fb_butt.Location = New System.Drawing.Point(36, 236)
        Me.fb_butt.Name = "fb_butt"
        Me.fb_butt.Size = New System.Drawing.Size(200, 36)
        Me.fb_butt.TabIndex = 140
        '
        'fb_lab
        '
        Me.fb_lab.AutoSize = True
        Me.fb_lab.BackColor = System.Drawing.Color.Transparent
        Me.fb_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fb_lab.ForeColor = System.Drawing.Color.White
        Me.fb_lab.Location = New System.Drawing.Point(12, 9)
        Me.fb_lab.Name = "fb_lab"
        Me.fb_lab.Size = New System.Drawing.Size(123, 17)
        Me.fb_lab.TabIndex = 23
        Me.fb_lab.Text = "Our Facebook Page"
        '
        'fb_pic
        '
        Me.fb_pic.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.fb_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fb_pic.Image = CType(resources.GetObject("fb_pic.Image"), System.Drawing.Image)
        Me.fb_pic.Location = New System.Drawing.Point(164, 0)
        Me.fb_pic.Name = "fb_pic"
        Me.fb_pic.Size = New System.Drawing.Size(36, 36)
        Me.fb_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.fb_pic.TabIndex = 18
        Me.fb_pic.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.TextBox1.Location = New System.Drawing.Point(86, 161)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(150, 30)
        Me.TextBox1.TabIndex = 138
        Me.TextBox1.Text = "contact.developer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@mail.example"
        '
        'blogger_butt
        '
        Me.blogger_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.blogger_butt.Controls.Add(Me.blogger_lab)
        Me.blogger_butt.Controls.Add(Me.blogger_pic)
        Me.blogger_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blogger_butt.Location = New System.Drawing.Point(36, 324)
        Me.blogger_butt.Name = "blogger_butt"
        Me.blogger_butt.Size = New System.Drawing.Size(200, 36)
        Me.blogger_butt.TabIndex = 142
        '
        'blogger_lab
        '
        Me.blogger_lab.AutoSize = True
        Me.blogger_lab.BackColor = System.Drawing.Color.Transparent
        Me.blogger_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blogger_lab.ForeColor = System.Drawing.Color.White
        Me.blogger_lab.Location = New System.Drawing.Point(12, 9)
        Me.blogger_lab.Name = "blogger_lab"
        Me.blogger_lab.Size = New System.Drawing.Size(121, 17)
        Me.blogger_lab.TabIndex = 23
        Me.blogger_lab.Text = "More free software"
        '
        'blogger_pic
        '
        Me.blogger_pic.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.blogger_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blogger_pic.Image = My.Resources.Resources.Blogger24
        Me.blogger_pic.Location = New System.Drawing.Point(164, 0)
        Me.blogger_pic.Name = "blogger_pic"
        Me.blogger_pic.Size = New System.Drawing.Size(36, 36)
        Me.blogger_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.blogger_pic.TabIndex = 19
        Me.blogger_pic.TabStop = False
        '
        'youtube_butt
        '
        Me.youtube_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.youtube_butt.Controls.Add(Me.youtube_lab)
        Me.youtube_butt.Controls.Add(Me.youtube_pic)
        Me.youtube_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.youtube_butt.Location = New System.Drawing.Point(36, 280)
        Me.youtube_butt.Name = "youtube_butt"
        Me.youtube_butt.Size = New System.Drawing.Size(200, 36)
        Me.youtube_butt.TabIndex = 141
        '
        'youtube_lab
        '
        Me.youtube_lab.AutoSize = True
        Me.youtube_lab.BackColor = System.Drawing.Color.Transparent
        Me.youtube_lab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.youtube_lab.ForeColor = System.Drawing.Color.White
        Me.youtube_lab.Location = New System.Drawing.Point(12, 9)
        Me.youtube_lab.Name = "youtube_lab"
        Me.youtube_lab.Size = New System.Drawing.Size(131, 17)
        Me.youtube_lab.TabIndex = 23
        Me.youtube_lab.Text = "Our Youtube Channel"
        '
        'youtube_pic
        '
        Me.youtube_pic.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.youtube_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.youtube_pic.Image = My.Resources.Resources.Youtube20
        Me.youtube_pic.Location = New System.Drawing.Point(164, 0)
        Me.youtube_pic.Name = "youtube_pic"
        Me.youtube_pic.Size = New System.Drawing.Size(36, 36)
        Me.youtube_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.youtube_pic.TabIndex = 21
        Me.youtube_pic.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(28, 380)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(432, 15)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "1 Example Road, Example District, Example Province, Example Country 00000"
        '
        'Credit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(490, 410)
        Me.Controls.Add(Me.dev_fb_butt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.dev_twitter_butt)
        Me.Controls.Add(Me.calldes)
        Me.Controls.Add(Me.contact_dev)
        Me.Controls.Add(Me.bloglink)
        Me.Controls.Add(Me.melrolin_logo)
        Me.Controls.Add(Me.webdes)
        Me.Controls.Add(Me.contact_us)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fb_butt)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.blogger_butt)
        Me.Controls.Add(Me.youtube_butt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.namelab)
        Me.Controls.Add(Me.hidebutt)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Credit"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit"
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dev_fb_butt.ResumeLayout(False)
        Me.dev_fb_butt.PerformLayout()
        CType(Me.dev_fb_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dev_twitter_butt.ResumeLayout(False)
        Me.dev_twitter_butt.PerformLayout()
        CType(Me.dev_twitter_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.melrolin_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fb_butt.ResumeLayout(False)
        Me.fb_butt.PerformLayout()
        CType(Me.fb_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.blogger_butt.ResumeLayout(False)
        Me.blogger_butt.PerformLayout()
        CType(Me.blogger_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.youtube_butt.ResumeLayout(False)
        Me.youtube_butt.PerformLayout()
        CType(Me.youtube_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents namelab As System.Windows.Forms.Label
    Friend WithEvents hidebutt As System.Windows.Forms.PictureBox
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents productdes As System.Windows.Forms.Label
    Friend WithEvents dev_fb_butt As System.Windows.Forms.Panel
    Friend WithEvents dev_fb_lab As System.Windows.Forms.Label
    Friend WithEvents dev_fb_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dev_twitter_butt As System.Windows.Forms.Panel
    Friend WithEvents dev_twitter_lab As System.Windows.Forms.Label
    Friend WithEvents dev_twitter_pic As System.Windows.Forms.PictureBox
    Friend WithEvents calldes As System.Windows.Forms.Label
    Friend WithEvents contact_dev As System.Windows.Forms.Label
    Friend WithEvents bloglink As System.Windows.Forms.LinkLabel
    Friend WithEvents melrolin_logo As System.Windows.Forms.PictureBox
    Friend WithEvents webdes As System.Windows.Forms.Label
    Friend WithEvents contact_us As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents fb_butt As System.Windows.Forms.Panel
    Friend WithEvents fb_lab As System.Windows.Forms.Label
    Friend WithEvents fb_pic As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents blogger_butt As System.Windows.Forms.Panel
    Friend WithEvents blogger_lab As System.Windows.Forms.Label
    Friend WithEvents blogger_pic As System.Windows.Forms.PictureBox
    Friend WithEvents youtube_butt As System.Windows.Forms.Panel
    Friend WithEvents youtube_lab As System.Windows.Forms.Label
    Friend WithEvents youtube_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
