<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setting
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.hidebutt = New System.Windows.Forms.PictureBox()
        Me.namelab = New System.Windows.Forms.Label()
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.creditbutt = New System.Windows.Forms.Panel()
        Me.creditlab = New System.Windows.Forms.Label()
        Me.gamerbackup = New System.Windows.Forms.Label()
        Me.updatebutt = New System.Windows.Forms.Panel()
        Me.updatelab = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nuclear_check = New System.Windows.Forms.CheckBox()
        Me.normal_check = New System.Windows.Forms.CheckBox()
        Me.main_check = New System.Windows.Forms.CheckBox()
        Me.gamer_check = New System.Windows.Forms.CheckBox()
        Me.updatecheck = New System.Windows.Forms.CheckBox()
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.creditbutt.SuspendLayout()
        Me.updatebutt.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 399)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 1)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(399, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 398)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(399, 1)
        Me.Panel3.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 399)
        Me.Panel4.TabIndex = 1
        '
        'hidebutt
        '
        Me.hidebutt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hidebutt.BackColor = System.Drawing.Color.Transparent
        Me.hidebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hidebutt.Image = My.Resources.Resources.hide
        Me.hidebutt.Location = New System.Drawing.Point(351, 1)
        Me.hidebutt.Name = "hidebutt"
        Me.hidebutt.Size = New System.Drawing.Size(48, 40)
        Me.hidebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.hidebutt.TabIndex = 28
        Me.hidebutt.TabStop = False
        '
        'namelab
        '
        Me.namelab.AutoSize = True
        Me.namelab.BackColor = System.Drawing.Color.Transparent
        Me.namelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelab.Location = New System.Drawing.Point(161, 9)
        Me.namelab.Name = "namelab"
        Me.namelab.Size = New System.Drawing.Size(66, 21)
        Me.namelab.TabIndex = 35
        Me.namelab.Text = "Settings"
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'creditbutt
        '
        Me.creditbutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.creditbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.creditbutt.Controls.Add(Me.creditlab)
        Me.creditbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.creditbutt.Location = New System.Drawing.Point(24, 348)
        Me.creditbutt.Name = "creditbutt"
        Me.creditbutt.Size = New System.Drawing.Size(352, 38)
        Me.creditbutt.TabIndex = 47
        '
        'creditlab
        '
        Me.creditlab.AutoSize = True
        Me.creditlab.BackColor = System.Drawing.Color.Transparent
        Me.creditlab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditlab.ForeColor = System.Drawing.Color.White
        Me.creditlab.Location = New System.Drawing.Point(90, 8)
        Me.creditlab.Name = "creditlab"
        Me.creditlab.Size = New System.Drawing.Size(177, 21)
        Me.creditlab.TabIndex = 7
        Me.creditlab.Text = "Abouts and Contact Info"
        '
        'gamerbackup
        '
        Me.gamerbackup.AutoSize = True
        Me.gamerbackup.BackColor = System.Drawing.Color.Transparent
        Me.gamerbackup.Location = New System.Drawing.Point(8, 14)
        Me.gamerbackup.Name = "gamerbackup"
        Me.gamerbackup.Size = New System.Drawing.Size(60, 39)
        Me.gamerbackup.TabIndex = 49
        Me.gamerbackup.Text = "   Gamer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Terminator " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Mode"
        Me.gamerbackup.Visible = False
        '
        'updatebutt
        '
        Me.updatebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.updatebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.updatebutt.Controls.Add(Me.updatelab)
        Me.updatebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.updatebutt.Location = New System.Drawing.Point(24, 304)
        Me.updatebutt.Name = "updatebutt"
        Me.updatebutt.Size = New System.Drawing.Size(352, 38)
        Me.updatebutt.TabIndex = 48
        '
        'updatelab
        '
        Me.updatelab.AutoSize = True
        Me.updatelab.BackColor = System.Drawing.Color.Transparent
        Me.updatelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatelab.ForeColor = System.Drawing.Color.White
        Me.updatelab.Location = New System.Drawing.Point(112, 8)
        Me.updatelab.Name = "updatelab"
        Me.updatelab.Size = New System.Drawing.Size(137, 21)
        Me.updatelab.TabIndex = 7
        Me.updatelab.Text = "Check for Updates"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nuclear_check)
        Me.GroupBox1.Controls.Add(Me.normal_check)
        Me.GroupBox1.Controls.Add(Me.main_check)
        Me.GroupBox1.Controls.Add(Me.gamer_check)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 167)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Run at Windows Startup"
        '
        'nuclear_check
        '
        Me.nuclear_check.AutoSize = True
        Me.nuclear_check.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nuclear_check.ForeColor = System.Drawing.Color.Peru
        Me.nuclear_check.Location = New System.Drawing.Point(12, 128)
        Me.nuclear_check.Name = "nuclear_check"
        Me.nuclear_check.Size = New System.Drawing.Size(111, 21)
        Me.nuclear_check.TabIndex = 32
        Me.nuclear_check.Text = "Nuclear Mode"
        Me.nuclear_check.UseVisualStyleBackColor = True
        '
        'normal_check
        '
        Me.normal_check.AutoSize = True
        Me.normal_check.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.normal_check.ForeColor = System.Drawing.Color.MediumBlue
        Me.normal_check.Location = New System.Drawing.Point(12, 95)
        Me.normal_check.Name = "normal_check"
        Me.normal_check.Size = New System.Drawing.Size(110, 21)
        Me.normal_check.TabIndex = 31
        Me.normal_check.Text = "Normal Mode"
        Me.normal_check.UseVisualStyleBackColor = True
        '
        'main_check
        '
        Me.main_check.AutoSize = True
        Me.main_check.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.main_check.ForeColor = System.Drawing.Color.Black
        Me.main_check.Location = New System.Drawing.Point(12, 29)
        Me.main_check.Name = "main_check"
        Me.main_check.Size = New System.Drawing.Size(93, 21)
        Me.main_check.TabIndex = 30
        Me.main_check.Text = "Main Menu"
        Me.main_check.UseVisualStyleBackColor = True
        '
        'gamer_check
        '
        Me.gamer_check.AutoSize = True
        Me.gamer_check.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gamer_check.ForeColor = System.Drawing.Color.Firebrick
        Me.gamer_check.Location = New System.Drawing.Point(12, 62)
        Me.gamer_check.Name = "gamer_check"
        Me.gamer_check.Size = New System.Drawing.Size(172, 21)
        Me.gamer_check.TabIndex = 29
        Me.gamer_check.Text = "Gamer Terminator Mode"
        Me.gamer_check.UseVisualStyleBackColor = True
        '
        'updatecheck
        '
        Me.updatecheck.AutoSize = True
        Me.updatecheck.Checked = True
        Me.updatecheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.updatecheck.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatecheck.Location = New System.Drawing.Point(24, 219)
        Me.updatecheck.Name = "updatecheck"
        Me.updatecheck.Size = New System.Drawing.Size(212, 21)
        Me.updatecheck.TabIndex = 51
        Me.updatecheck.Text = "Automatically check for updates"
        Me.updatecheck.UseVisualStyleBackColor = True
        '
        'setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(400, 400)
        Me.Controls.Add(Me.updatecheck)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.updatebutt)
        Me.Controls.Add(Me.gamerbackup)
        Me.Controls.Add(Me.creditbutt)
        Me.Controls.Add(Me.namelab)
        Me.Controls.Add(Me.hidebutt)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "setting"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.creditbutt.ResumeLayout(False)
        Me.creditbutt.PerformLayout()
        Me.updatebutt.ResumeLayout(False)
        Me.updatebutt.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents hidebutt As System.Windows.Forms.PictureBox
    Friend WithEvents namelab As System.Windows.Forms.Label
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents creditbutt As System.Windows.Forms.Panel
    Friend WithEvents creditlab As System.Windows.Forms.Label
    Friend WithEvents gamerbackup As System.Windows.Forms.Label
    Friend WithEvents updatebutt As System.Windows.Forms.Panel
    Friend WithEvents updatelab As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents updatecheck As System.Windows.Forms.CheckBox
    Friend WithEvents nuclear_check As System.Windows.Forms.CheckBox
    Friend WithEvents normal_check As System.Windows.Forms.CheckBox
    Friend WithEvents main_check As System.Windows.Forms.CheckBox
    Friend WithEvents gamer_check As System.Windows.Forms.CheckBox
End Class
