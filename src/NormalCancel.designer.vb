<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalCancel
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
        Me.deactivatebutt = New System.Windows.Forms.Panel()
        Me.deactivatelab = New System.Windows.Forms.Label()
        Me.hidebutt = New System.Windows.Forms.PictureBox()
        Me.Mover = New System.Windows.Forms.Timer(Me.components)
        Me.state = New System.Windows.Forms.Label()
        Me.hrlab = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.minlab = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.seclab = New System.Windows.Forms.Label()
        Me.timeleftlab = New System.Windows.Forms.Label()
        Me.counter = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.deactivatebutt.SuspendLayout()
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deactivatebutt
        '
        Me.deactivatebutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.deactivatebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.deactivatebutt.Controls.Add(Me.deactivatelab)
        Me.deactivatebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deactivatebutt.Location = New System.Drawing.Point(67, 144)
        Me.deactivatebutt.Name = "deactivatebutt"
        Me.deactivatebutt.Size = New System.Drawing.Size(240, 44)
        Me.deactivatebutt.TabIndex = 26
        '
        'deactivatelab
        '
        Me.deactivatelab.AutoSize = True
        Me.deactivatelab.BackColor = System.Drawing.Color.Transparent
        Me.deactivatelab.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deactivatelab.ForeColor = System.Drawing.Color.White
        Me.deactivatelab.Location = New System.Drawing.Point(63, 6)
        Me.deactivatelab.Name = "deactivatelab"
        Me.deactivatelab.Size = New System.Drawing.Size(111, 30)
        Me.deactivatelab.TabIndex = 7
        Me.deactivatelab.Text = "Deactivate"
        '
        'hidebutt
        '
        Me.hidebutt.BackColor = System.Drawing.Color.Transparent
        Me.hidebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hidebutt.Image = My.Resources.hide
        Me.hidebutt.Location = New System.Drawing.Point(332, 0)
        Me.hidebutt.Name = "hidebutt"
        Me.hidebutt.Size = New System.Drawing.Size(48, 40)
        Me.hidebutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.hidebutt.TabIndex = 27
        Me.hidebutt.TabStop = False
        '
        'Mover
        '
        Me.Mover.Interval = 5
        '
        'state
        '
        Me.state.AutoSize = True
        Me.state.BackColor = System.Drawing.Color.Transparent
        Me.state.Location = New System.Drawing.Point(343, 188)
        Me.state.Name = "state"
        Me.state.Size = New System.Drawing.Size(25, 13)
        Me.state.TabIndex = 28
        Me.state.Text = "non"
        Me.state.Visible = False
        '
        'hrlab
        '
        Me.hrlab.AutoSize = True
        Me.hrlab.BackColor = System.Drawing.Color.Transparent
        Me.hrlab.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrlab.Location = New System.Drawing.Point(79, 76)
        Me.hrlab.Name = "hrlab"
        Me.hrlab.Size = New System.Drawing.Size(28, 32)
        Me.hrlab.TabIndex = 29
        Me.hrlab.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(134, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 32)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = ":"
        '
        'minlab
        '
        Me.minlab.AutoSize = True
        Me.minlab.BackColor = System.Drawing.Color.Transparent
        Me.minlab.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minlab.Location = New System.Drawing.Point(174, 76)
        Me.minlab.Name = "minlab"
        Me.minlab.Size = New System.Drawing.Size(28, 32)
        Me.minlab.TabIndex = 31
        Me.minlab.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(229, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 32)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = ":"
        '
        'seclab
        '
        Me.seclab.AutoSize = True
        Me.seclab.BackColor = System.Drawing.Color.Transparent
        Me.seclab.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seclab.Location = New System.Drawing.Point(268, 76)
        Me.seclab.Name = "seclab"
        Me.seclab.Size = New System.Drawing.Size(28, 32)
        Me.seclab.TabIndex = 33
        Me.seclab.Text = "0"
        '
        'timeleftlab
        '
        Me.timeleftlab.AutoSize = True
        Me.timeleftlab.BackColor = System.Drawing.Color.Transparent
        Me.timeleftlab.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeleftlab.Location = New System.Drawing.Point(136, 20)
        Me.timeleftlab.Name = "timeleftlab"
        Me.timeleftlab.Size = New System.Drawing.Size(115, 32)
        Me.timeleftlab.TabIndex = 34
        Me.timeleftlab.Text = "Time Left"
        '
        'counter
        '
        Me.counter.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 210)
        Me.Panel1.TabIndex = 35
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(379, 1)
        Me.Panel2.TabIndex = 36
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(1, 209)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(379, 1)
        Me.Panel3.TabIndex = 36
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(379, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 208)
        Me.Panel4.TabIndex = 36
        '
        'NormalCancel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(380, 210)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.timeleftlab)
        Me.Controls.Add(Me.seclab)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.minlab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.hrlab)
        Me.Controls.Add(Me.state)
        Me.Controls.Add(Me.hidebutt)
        Me.Controls.Add(Me.deactivatebutt)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "NormalCancel"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rejection Dialog"
        Me.deactivatebutt.ResumeLayout(False)
        Me.deactivatebutt.PerformLayout()
        CType(Me.hidebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deactivatebutt As System.Windows.Forms.Panel
    Friend WithEvents deactivatelab As System.Windows.Forms.Label
    Friend WithEvents hidebutt As System.Windows.Forms.PictureBox
    Friend WithEvents Mover As System.Windows.Forms.Timer
    Friend WithEvents state As System.Windows.Forms.Label
    Friend WithEvents hrlab As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents minlab As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents seclab As System.Windows.Forms.Label
    Friend WithEvents timeleftlab As System.Windows.Forms.Label
    Friend WithEvents counter As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
