<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 欢迎界面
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(欢迎界面))
        Me.logotime = New System.Windows.Forms.Timer(Me.components)
        Me.jindutime = New System.Windows.Forms.Timer(Me.components)
        Me.successl = New System.Windows.Forms.Label()
        Me.lujingkuang = New System.Windows.Forms.Panel()
        Me.nobt = New System.Windows.Forms.Button()
        Me.okbt = New System.Windows.Forms.Button()
        Me.lujingtext = New System.Windows.Forms.TextBox()
        Me.lujingbq = New System.Windows.Forms.Label()
        Me.jindutiao = New System.Windows.Forms.Panel()
        Me.p01 = New System.Windows.Forms.PictureBox()
        Me.P02 = New System.Windows.Forms.PictureBox()
        Me.P10 = New System.Windows.Forms.PictureBox()
        Me.P03 = New System.Windows.Forms.PictureBox()
        Me.P09 = New System.Windows.Forms.PictureBox()
        Me.P04 = New System.Windows.Forms.PictureBox()
        Me.P08 = New System.Windows.Forms.PictureBox()
        Me.P05 = New System.Windows.Forms.PictureBox()
        Me.P07 = New System.Windows.Forms.PictureBox()
        Me.P06 = New System.Windows.Forms.PictureBox()
        Me.jindubi = New System.Windows.Forms.Label()
        Me.quxiao = New System.Windows.Forms.PictureBox()
        Me.queding = New System.Windows.Forms.PictureBox()
        Me.zhuyi = New System.Windows.Forms.PictureBox()
        Me.back = New System.Windows.Forms.PictureBox()
        Me.anzhuang = New System.Windows.Forms.PictureBox()
        Me.fanti = New System.Windows.Forms.PictureBox()
        Me.jianti = New System.Windows.Forms.PictureBox()
        Me.biaoti = New System.Windows.Forms.PictureBox()
        Me.wenti = New System.Windows.Forms.Label()
        Me.banben = New System.Windows.Forms.Label()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.exitbt = New System.Windows.Forms.PictureBox()
        Me.zuixiahua = New System.Windows.Forms.PictureBox()
        Me.lujingkuang.SuspendLayout()
        Me.jindutiao.SuspendLayout()
        CType(Me.p01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.quxiao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.queding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zhuyi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.back, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anzhuang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fanti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jianti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.biaoti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exitbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zuixiahua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'logotime
        '
        Me.logotime.Enabled = True
        Me.logotime.Interval = 200
        Me.logotime.Tag = ""
        '
        'jindutime
        '
        Me.jindutime.Interval = 50
        '
        'successl
        '
        Me.successl.AutoSize = True
        Me.successl.BackColor = System.Drawing.Color.Transparent
        Me.successl.Font = New System.Drawing.Font("宋体", 48.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.successl.ForeColor = System.Drawing.Color.Black
        Me.successl.Location = New System.Drawing.Point(62, 112)
        Me.successl.Name = "successl"
        Me.successl.Size = New System.Drawing.Size(284, 64)
        Me.successl.TabIndex = 42
        Me.successl.Text = "安装完成"
        Me.successl.Visible = False
        '
        'lujingkuang
        '
        Me.lujingkuang.BackColor = System.Drawing.Color.Transparent
        Me.lujingkuang.BackgroundImage = My.Resources.Resources.路径框
        Me.lujingkuang.Controls.Add(Me.nobt)
        Me.lujingkuang.Controls.Add(Me.okbt)
        Me.lujingkuang.Controls.Add(Me.lujingtext)
        Me.lujingkuang.Controls.Add(Me.lujingbq)
        Me.lujingkuang.Location = New System.Drawing.Point(149, 322)
        Me.lujingkuang.Name = "lujingkuang"
        Me.lujingkuang.Size = New System.Drawing.Size(406, 175)
        Me.lujingkuang.TabIndex = 41
        Me.lujingkuang.Visible = False
        '
        'nobt
        '
        Me.nobt.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.nobt.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.nobt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nobt.Location = New System.Drawing.Point(148, 124)
        Me.nobt.Name = "nobt"
        Me.nobt.Size = New System.Drawing.Size(54, 23)
        Me.nobt.TabIndex = 3
        Me.nobt.Text = "取消"
        Me.nobt.UseVisualStyleBackColor = True
        '
        'okbt
        '
        Me.okbt.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.okbt.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.okbt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbt.Location = New System.Drawing.Point(50, 124)
        Me.okbt.Name = "okbt"
        Me.okbt.Size = New System.Drawing.Size(54, 23)
        Me.okbt.TabIndex = 2
        Me.okbt.Text = "确定"
        Me.okbt.UseVisualStyleBackColor = True
        '
        'lujingtext
        '
        Me.lujingtext.Location = New System.Drawing.Point(50, 71)
        Me.lujingtext.Name = "lujingtext"
        Me.lujingtext.Size = New System.Drawing.Size(296, 21)
        Me.lujingtext.TabIndex = 1
        '
        'lujingbq
        '
        Me.lujingbq.AutoSize = True
        Me.lujingbq.Location = New System.Drawing.Point(48, 40)
        Me.lujingbq.Name = "lujingbq"
        Me.lujingbq.Size = New System.Drawing.Size(203, 12)
        Me.lujingbq.TabIndex = 0
        Me.lujingbq.Text = "请确定安装路径：(最后面不要加""\"")"
        '
        'jindutiao
        '
        Me.jindutiao.BackColor = System.Drawing.Color.Transparent
        Me.jindutiao.Controls.Add(Me.p01)
        Me.jindutiao.Controls.Add(Me.P02)
        Me.jindutiao.Controls.Add(Me.P10)
        Me.jindutiao.Controls.Add(Me.P03)
        Me.jindutiao.Controls.Add(Me.P09)
        Me.jindutiao.Controls.Add(Me.P04)
        Me.jindutiao.Controls.Add(Me.P08)
        Me.jindutiao.Controls.Add(Me.P05)
        Me.jindutiao.Controls.Add(Me.P07)
        Me.jindutiao.Controls.Add(Me.P06)
        Me.jindutiao.Location = New System.Drawing.Point(13, 350)
        Me.jindutiao.Name = "jindutiao"
        Me.jindutiao.Size = New System.Drawing.Size(190, 44)
        Me.jindutiao.TabIndex = 40
        Me.jindutiao.Visible = False
        '
        'p01
        '
        Me.p01.Image = My.Resources.Resources.进度块
        Me.p01.Location = New System.Drawing.Point(3, 12)
        Me.p01.Name = "p01"
        Me.p01.Size = New System.Drawing.Size(13, 29)
        Me.p01.TabIndex = 12
        Me.p01.TabStop = False
        Me.p01.Visible = False
        '
        'P02
        '
        Me.P02.Image = My.Resources.Resources.进度块
        Me.P02.Location = New System.Drawing.Point(22, 3)
        Me.P02.Name = "P02"
        Me.P02.Size = New System.Drawing.Size(13, 29)
        Me.P02.TabIndex = 13
        Me.P02.TabStop = False
        Me.P02.Visible = False
        '
        'P10
        '
        Me.P10.Image = My.Resources.Resources.进度块
        Me.P10.Location = New System.Drawing.Point(174, 4)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(13, 29)
        Me.P10.TabIndex = 21
        Me.P10.TabStop = False
        Me.P10.Visible = False
        '
        'P03
        '
        Me.P03.Image = My.Resources.Resources.进度块
        Me.P03.Location = New System.Drawing.Point(41, 13)
        Me.P03.Name = "P03"
        Me.P03.Size = New System.Drawing.Size(13, 29)
        Me.P03.TabIndex = 14
        Me.P03.TabStop = False
        Me.P03.Visible = False
        '
        'P09
        '
        Me.P09.Image = My.Resources.Resources.进度块
        Me.P09.Location = New System.Drawing.Point(155, 13)
        Me.P09.Name = "P09"
        Me.P09.Size = New System.Drawing.Size(13, 29)
        Me.P09.TabIndex = 20
        Me.P09.TabStop = False
        Me.P09.Visible = False
        '
        'P04
        '
        Me.P04.Image = My.Resources.Resources.进度块
        Me.P04.Location = New System.Drawing.Point(60, 4)
        Me.P04.Name = "P04"
        Me.P04.Size = New System.Drawing.Size(13, 29)
        Me.P04.TabIndex = 15
        Me.P04.TabStop = False
        Me.P04.Visible = False
        '
        'P08
        '
        Me.P08.Image = My.Resources.Resources.进度块
        Me.P08.Location = New System.Drawing.Point(136, 4)
        Me.P08.Name = "P08"
        Me.P08.Size = New System.Drawing.Size(13, 29)
        Me.P08.TabIndex = 19
        Me.P08.TabStop = False
        Me.P08.Visible = False
        '
        'P05
        '
        Me.P05.Image = My.Resources.Resources.进度块
        Me.P05.Location = New System.Drawing.Point(79, 13)
        Me.P05.Name = "P05"
        Me.P05.Size = New System.Drawing.Size(13, 29)
        Me.P05.TabIndex = 16
        Me.P05.TabStop = False
        Me.P05.Visible = False
        '
        'P07
        '
        Me.P07.Image = My.Resources.Resources.进度块
        Me.P07.Location = New System.Drawing.Point(117, 13)
        Me.P07.Name = "P07"
        Me.P07.Size = New System.Drawing.Size(13, 29)
        Me.P07.TabIndex = 18
        Me.P07.TabStop = False
        Me.P07.Visible = False
        '
        'P06
        '
        Me.P06.Image = My.Resources.Resources.进度块
        Me.P06.Location = New System.Drawing.Point(98, 4)
        Me.P06.Name = "P06"
        Me.P06.Size = New System.Drawing.Size(13, 29)
        Me.P06.TabIndex = 17
        Me.P06.TabStop = False
        Me.P06.Visible = False
        '
        'jindubi
        '
        Me.jindubi.AutoSize = True
        Me.jindubi.BackColor = System.Drawing.Color.Transparent
        Me.jindubi.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold)
        Me.jindubi.ForeColor = System.Drawing.Color.Black
        Me.jindubi.Location = New System.Drawing.Point(12, 327)
        Me.jindubi.Name = "jindubi"
        Me.jindubi.Size = New System.Drawing.Size(31, 20)
        Me.jindubi.TabIndex = 39
        Me.jindubi.Text = "0%"
        Me.jindubi.Visible = False
        '
        'quxiao
        '
        Me.quxiao.BackColor = System.Drawing.Color.Transparent
        Me.quxiao.Image = My.Resources.Resources.取消a
        Me.quxiao.Location = New System.Drawing.Point(73, 400)
        Me.quxiao.Name = "quxiao"
        Me.quxiao.Size = New System.Drawing.Size(53, 32)
        Me.quxiao.TabIndex = 38
        Me.quxiao.TabStop = False
        Me.quxiao.Visible = False
        '
        'queding
        '
        Me.queding.BackColor = System.Drawing.Color.Transparent
        Me.queding.Image = My.Resources.Resources.确定a
        Me.queding.Location = New System.Drawing.Point(13, 400)
        Me.queding.Name = "queding"
        Me.queding.Size = New System.Drawing.Size(54, 33)
        Me.queding.TabIndex = 37
        Me.queding.TabStop = False
        Me.queding.Visible = False
        '
        'zhuyi
        '
        Me.zhuyi.BackColor = System.Drawing.Color.Transparent
        Me.zhuyi.Location = New System.Drawing.Point(13, 439)
        Me.zhuyi.Name = "zhuyi"
        Me.zhuyi.Size = New System.Drawing.Size(196, 29)
        Me.zhuyi.TabIndex = 36
        Me.zhuyi.TabStop = False
        Me.zhuyi.Visible = False
        '
        'back
        '
        Me.back.BackColor = System.Drawing.Color.Transparent
        Me.back.Image = My.Resources.Resources.返回文字a
        Me.back.Location = New System.Drawing.Point(583, 238)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(58, 33)
        Me.back.TabIndex = 35
        Me.back.TabStop = False
        Me.back.Visible = False
        '
        'anzhuang
        '
        Me.anzhuang.BackColor = System.Drawing.Color.Transparent
        Me.anzhuang.Image = My.Resources.Resources.安装按钮a
        Me.anzhuang.Location = New System.Drawing.Point(491, 35)
        Me.anzhuang.Name = "anzhuang"
        Me.anzhuang.Size = New System.Drawing.Size(150, 82)
        Me.anzhuang.TabIndex = 34
        Me.anzhuang.TabStop = False
        Me.anzhuang.Visible = False
        '
        'fanti
        '
        Me.fanti.BackColor = System.Drawing.Color.Transparent
        Me.fanti.Image = My.Resources.Resources.选文体文字_繁体a
        Me.fanti.Location = New System.Drawing.Point(506, 182)
        Me.fanti.Name = "fanti"
        Me.fanti.Size = New System.Drawing.Size(135, 53)
        Me.fanti.TabIndex = 33
        Me.fanti.TabStop = False
        '
        'jianti
        '
        Me.jianti.BackColor = System.Drawing.Color.Transparent
        Me.jianti.Image = My.Resources.Resources.选文体文字_简体a
        Me.jianti.Location = New System.Drawing.Point(506, 123)
        Me.jianti.Name = "jianti"
        Me.jianti.Size = New System.Drawing.Size(135, 53)
        Me.jianti.TabIndex = 32
        Me.jianti.TabStop = False
        '
        'biaoti
        '
        Me.biaoti.BackColor = System.Drawing.Color.Transparent
        Me.biaoti.Location = New System.Drawing.Point(-3, -2)
        Me.biaoti.Name = "biaoti"
        Me.biaoti.Size = New System.Drawing.Size(287, 26)
        Me.biaoti.TabIndex = 31
        Me.biaoti.TabStop = False
        Me.biaoti.Tag = ""
        Me.biaoti.Visible = False
        '
        'wenti
        '
        Me.wenti.AutoSize = True
        Me.wenti.BackColor = System.Drawing.Color.Transparent
        Me.wenti.Font = New System.Drawing.Font("宋体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.wenti.Location = New System.Drawing.Point(536, 291)
        Me.wenti.Name = "wenti"
        Me.wenti.Size = New System.Drawing.Size(52, 21)
        Me.wenti.TabIndex = 30
        Me.wenti.Text = "文体"
        Me.wenti.Visible = False
        '
        'banben
        '
        Me.banben.AutoSize = True
        Me.banben.BackColor = System.Drawing.Color.Transparent
        Me.banben.Font = New System.Drawing.Font("宋体", 15.0!)
        Me.banben.ForeColor = System.Drawing.Color.Black
        Me.banben.Location = New System.Drawing.Point(519, 322)
        Me.banben.Name = "banben"
        Me.banben.Size = New System.Drawing.Size(49, 20)
        Me.banben.TabIndex = 29
        Me.banben.Text = "版本"
        Me.banben.Visible = False
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.Transparent
        Me.logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.logo.Image = My.Resources.Resources.logo1
        Me.logo.Location = New System.Drawing.Point(165, 241)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(86, 30)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 28
        Me.logo.TabStop = False
        '
        'exitbt
        '
        Me.exitbt.BackColor = System.Drawing.Color.Transparent
        Me.exitbt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.exitbt.Image = My.Resources.Resources.退出图标d
        Me.exitbt.Location = New System.Drawing.Point(481, 415)
        Me.exitbt.Name = "exitbt"
        Me.exitbt.Size = New System.Drawing.Size(135, 41)
        Me.exitbt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.exitbt.TabIndex = 27
        Me.exitbt.TabStop = False
        '
        'zuixiahua
        '
        Me.zuixiahua.BackColor = System.Drawing.Color.Transparent
        Me.zuixiahua.Image = My.Resources.Resources.最小化按钮a
        Me.zuixiahua.Location = New System.Drawing.Point(571, 12)
        Me.zuixiahua.Name = "zuixiahua"
        Me.zuixiahua.Size = New System.Drawing.Size(17, 17)
        Me.zuixiahua.TabIndex = 43
        Me.zuixiahua.TabStop = False
        '
        '欢迎界面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.BackgroundImage = My.Resources.Resources.欢迎界面背景
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.zuixiahua)
        Me.Controls.Add(Me.successl)
        Me.Controls.Add(Me.lujingkuang)
        Me.Controls.Add(Me.jindutiao)
        Me.Controls.Add(Me.jindubi)
        Me.Controls.Add(Me.quxiao)
        Me.Controls.Add(Me.queding)
        Me.Controls.Add(Me.zhuyi)
        Me.Controls.Add(Me.back)
        Me.Controls.Add(Me.anzhuang)
        Me.Controls.Add(Me.fanti)
        Me.Controls.Add(Me.jianti)
        Me.Controls.Add(Me.biaoti)
        Me.Controls.Add(Me.wenti)
        Me.Controls.Add(Me.banben)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.exitbt)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "欢迎界面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "虎头汉化TM_简体"
        Me.TransparencyKey = System.Drawing.Color.Teal
        Me.lujingkuang.ResumeLayout(False)
        Me.lujingkuang.PerformLayout()
        Me.jindutiao.ResumeLayout(False)
        CType(Me.p01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.quxiao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.queding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zhuyi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.back, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anzhuang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fanti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jianti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.biaoti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exitbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zuixiahua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents logotime As System.Windows.Forms.Timer
    Friend WithEvents jindutime As System.Windows.Forms.Timer
    Friend WithEvents successl As System.Windows.Forms.Label
    Friend WithEvents lujingkuang As System.Windows.Forms.Panel
    Friend WithEvents nobt As System.Windows.Forms.Button
    Friend WithEvents okbt As System.Windows.Forms.Button
    Friend WithEvents lujingtext As System.Windows.Forms.TextBox
    Friend WithEvents lujingbq As System.Windows.Forms.Label
    Friend WithEvents jindutiao As System.Windows.Forms.Panel
    Friend WithEvents p01 As System.Windows.Forms.PictureBox
    Friend WithEvents P02 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P03 As System.Windows.Forms.PictureBox
    Friend WithEvents P09 As System.Windows.Forms.PictureBox
    Friend WithEvents P04 As System.Windows.Forms.PictureBox
    Friend WithEvents P08 As System.Windows.Forms.PictureBox
    Friend WithEvents P05 As System.Windows.Forms.PictureBox
    Friend WithEvents P07 As System.Windows.Forms.PictureBox
    Friend WithEvents P06 As System.Windows.Forms.PictureBox
    Friend WithEvents jindubi As System.Windows.Forms.Label
    Friend WithEvents quxiao As System.Windows.Forms.PictureBox
    Friend WithEvents queding As System.Windows.Forms.PictureBox
    Friend WithEvents zhuyi As System.Windows.Forms.PictureBox
    Friend WithEvents back As System.Windows.Forms.PictureBox
    Friend WithEvents anzhuang As System.Windows.Forms.PictureBox
    Friend WithEvents fanti As System.Windows.Forms.PictureBox
    Friend WithEvents jianti As System.Windows.Forms.PictureBox
    Friend WithEvents biaoti As System.Windows.Forms.PictureBox
    Friend WithEvents wenti As System.Windows.Forms.Label
    Friend WithEvents banben As System.Windows.Forms.Label
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents exitbt As System.Windows.Forms.PictureBox
    Friend WithEvents zuixiahua As System.Windows.Forms.PictureBox

End Class
