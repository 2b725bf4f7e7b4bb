Namespace TXT转MP3转换器_TXT_to_MP3_1._1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Panel_main = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.UserControl_tool1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_tool()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.UserControl_TTS1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_TTS()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.UserControl_cut1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_cut()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.UserControl_chapters1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_chapters()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.UserControl_batch1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_batch()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UserControl_easy1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_easy()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UserControl_fast1 = New TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_fast()
        Me.topPanel = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.访问天傲网ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.注册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.关于我们ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Min_L = New System.Windows.Forms.Label()
        Me.Close_L = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel_main.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.topPanel.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_main
        '
        Me.Panel_main.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_main.Controls.Add(Me.Panel7)
        Me.Panel_main.Controls.Add(Me.Panel6)
        Me.Panel_main.Controls.Add(Me.Panel5)
        Me.Panel_main.Controls.Add(Me.Panel4)
        Me.Panel_main.Controls.Add(Me.Panel3)
        Me.Panel_main.Controls.Add(Me.Panel2)
        Me.Panel_main.Controls.Add(Me.Panel1)
        Me.Panel_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_main.Location = New System.Drawing.Point(0, 109)
        Me.Panel_main.Name = "Panel_main"
        Me.Panel_main.Size = New System.Drawing.Size(884, 453)
        Me.Panel_main.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.UserControl_tool1)
        Me.Panel7.Location = New System.Drawing.Point(601, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(76, 155)
        Me.Panel7.TabIndex = 6
        '
        'UserControl_tool1
        '
        Me.UserControl_tool1.BackColor = System.Drawing.Color.White
        Me.UserControl_tool1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_tool1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_tool1.Name = "UserControl_tool1"
        Me.UserControl_tool1.Size = New System.Drawing.Size(76, 155)
        Me.UserControl_tool1.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.UserControl_TTS1)
        Me.Panel6.Location = New System.Drawing.Point(502, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(92, 155)
        Me.Panel6.TabIndex = 5
        '
        'UserControl_TTS1
        '
        Me.UserControl_TTS1.BackColor = System.Drawing.Color.White
        Me.UserControl_TTS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_TTS1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_TTS1.Name = "UserControl_TTS1"
        Me.UserControl_TTS1.Size = New System.Drawing.Size(92, 155)
        Me.UserControl_TTS1.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.UserControl_cut1)
        Me.Panel5.Location = New System.Drawing.Point(406, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(89, 156)
        Me.Panel5.TabIndex = 4
        '
        'UserControl_cut1
        '
        Me.UserControl_cut1.BackColor = System.Drawing.Color.White
        Me.UserControl_cut1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_cut1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_cut1.Name = "UserControl_cut1"
        Me.UserControl_cut1.Size = New System.Drawing.Size(89, 156)
        Me.UserControl_cut1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.UserControl_chapters1)
        Me.Panel4.Location = New System.Drawing.Point(303, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(97, 156)
        Me.Panel4.TabIndex = 3
        '
        'UserControl_chapters1
        '
        Me.UserControl_chapters1.BackColor = System.Drawing.Color.White
        Me.UserControl_chapters1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_chapters1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_chapters1.Name = "UserControl_chapters1"
        Me.UserControl_chapters1.Size = New System.Drawing.Size(97, 156)
        Me.UserControl_chapters1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.UserControl_batch1)
        Me.Panel3.Location = New System.Drawing.Point(203, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(89, 156)
        Me.Panel3.TabIndex = 2
        '
        'UserControl_batch1
        '
        Me.UserControl_batch1.BackColor = System.Drawing.Color.White
        Me.UserControl_batch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_batch1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_batch1.Name = "UserControl_batch1"
        Me.UserControl_batch1.Size = New System.Drawing.Size(89, 156)
        Me.UserControl_batch1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UserControl_easy1)
        Me.Panel2.Location = New System.Drawing.Point(121, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(76, 156)
        Me.Panel2.TabIndex = 1
        '
        'UserControl_easy1
        '
        Me.UserControl_easy1.BackColor = System.Drawing.Color.White
        Me.UserControl_easy1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_easy1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_easy1.Name = "UserControl_easy1"
        Me.UserControl_easy1.Size = New System.Drawing.Size(76, 156)
        Me.UserControl_easy1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UserControl_fast1)
        Me.Panel1.Location = New System.Drawing.Point(26, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(89, 156)
        Me.Panel1.TabIndex = 0
        '
        'UserControl_fast1
        '
        Me.UserControl_fast1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UserControl_fast1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControl_fast1.Location = New System.Drawing.Point(0, 0)
        Me.UserControl_fast1.Name = "UserControl_fast1"
        Me.UserControl_fast1.Size = New System.Drawing.Size(89, 156)
        Me.UserControl_fast1.TabIndex = 0
        '
        'topPanel
        '
        Me.topPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.topPanel.BackgroundImage = CType(resources.GetObject("topPanel.BackgroundImage"), System.Drawing.Image)
        Me.topPanel.Controls.Add(Me.PictureBox8)
        Me.topPanel.Controls.Add(Me.LinkLabel1)
        Me.topPanel.Controls.Add(Me.Min_L)
        Me.topPanel.Controls.Add(Me.Close_L)
        Me.topPanel.Controls.Add(Me.PictureBox7)
        Me.topPanel.Controls.Add(Me.PictureBox6)
        Me.topPanel.Controls.Add(Me.PictureBox5)
        Me.topPanel.Controls.Add(Me.PictureBox4)
        Me.topPanel.Controls.Add(Me.PictureBox3)
        Me.topPanel.Controls.Add(Me.PictureBox2)
        Me.topPanel.Controls.Add(Me.PictureBox1)
        Me.topPanel.Controls.Add(Me.Button5)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Location = New System.Drawing.Point(0, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(884, 109)
        Me.topPanel.TabIndex = 0
        '
        'PictureBox8
        '
        Me.PictureBox8.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(794, 6)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 15
        Me.PictureBox8.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.访问天傲网ToolStripMenuItem, Me.注册ToolStripMenuItem, Me.ToolStripSeparator1, Me.关于我们ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 76)
        '
        '访问天傲网ToolStripMenuItem
        '
        Me.访问天傲网ToolStripMenuItem.Name = "访问天傲网ToolStripMenuItem"
        Me.访问天傲网ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.访问天傲网ToolStripMenuItem.Text = "访问天傲网"
        '
        '注册ToolStripMenuItem
        '
        Me.注册ToolStripMenuItem.Name = "注册ToolStripMenuItem"
        Me.注册ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.注册ToolStripMenuItem.Text = "注册"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        '关于我们ToolStripMenuItem
        '
        Me.关于我们ToolStripMenuItem.Name = "关于我们ToolStripMenuItem"
        Me.关于我们ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.关于我们ToolStripMenuItem.Text = "关于..."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(793, 82)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(31, 12)
        Me.LinkLabel1.TabIndex = 14
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "注册"
        '
        'Min_L
        '
        Me.Min_L.AutoSize = True
        Me.Min_L.BackColor = System.Drawing.Color.Transparent
        Me.Min_L.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Min_L.ForeColor = System.Drawing.Color.White
        Me.Min_L.Location = New System.Drawing.Point(824, 6)
        Me.Min_L.Name = "Min_L"
        Me.Min_L.Size = New System.Drawing.Size(20, 19)
        Me.Min_L.TabIndex = 13
        Me.Min_L.Text = "-"
        '
        'Close_L
        '
        Me.Close_L.AutoSize = True
        Me.Close_L.BackColor = System.Drawing.Color.Transparent
        Me.Close_L.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Close_L.ForeColor = System.Drawing.Color.White
        Me.Close_L.Location = New System.Drawing.Point(851, 4)
        Me.Close_L.Name = "Close_L"
        Me.Close_L.Size = New System.Drawing.Size(29, 19)
        Me.Close_L.TabIndex = 12
        Me.Close_L.Text = "×"
        '
        'PictureBox7
        '
        Me.PictureBox7.ErrorImage = CType(resources.GetObject("PictureBox7.ErrorImage"), System.Drawing.Image)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(594, 31)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox7.TabIndex = 11
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.ErrorImage = CType(resources.GetObject("PictureBox6.ErrorImage"), System.Drawing.Image)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = CType(resources.GetObject("PictureBox6.InitialImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(498, 31)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(98, 76)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.ErrorImage = CType(resources.GetObject("PictureBox5.ErrorImage"), System.Drawing.Image)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = CType(resources.GetObject("PictureBox5.InitialImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(402, 31)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(95, 76)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.ErrorImage = CType(resources.GetObject("PictureBox4.ErrorImage"), System.Drawing.Image)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(305, 31)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(97, 75)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.ErrorImage = CType(resources.GetObject("PictureBox3.ErrorImage"), System.Drawing.Image)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(202, 31)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(103, 76)
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.ErrorImage = CType(resources.GetObject("PictureBox2.ErrorImage"), System.Drawing.Image)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(115, 31)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(96, 76)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 76)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(948, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 67)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "分割转换"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.Panel_main)
        Me.Controls.Add(Me.topPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TXT转MP3格式转换器"
        Me.Panel_main.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.topPanel.ResumeLayout(False)
        Me.topPanel.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents topPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel_main As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UserControl_fast1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_fast
    Friend WithEvents UserControl_easy1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_easy
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Min_L As System.Windows.Forms.Label
    Friend WithEvents Close_L As System.Windows.Forms.Label
    Friend WithEvents UserControl_batch1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_batch
    Friend WithEvents UserControl_chapters1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_chapters
    Friend WithEvents UserControl_tool1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_tool
    Friend WithEvents UserControl_TTS1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_TTS
    Friend WithEvents UserControl_cut1 As TXT转MP3转换器_TXT_to_MP3_1._1.UserControl_cut
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 访问天傲网ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 注册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 关于我们ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
