''' <summary>
''' The form is a welcome and install screen that takes the user from picking simplified or
''' traditional text, to locating the game folder, to confirming, and then to a progress display.
''' Control visibility serves as the step state: each click handler hides one group of controls and
''' shows the next, and the back, no and cancel handlers bring the earlier group back. The script
''' choice is stored in jiantiAZ, which later picks the language of the path-not-found message.
''' Picture buttons switch images through a, b and c resources for leave, enter and press. During
''' the progress step the form calls into 进度条 and its timer displays that module's jindushuju value.
''' </summary>
Public Class 欢迎界面
    ''' <summary>
    ''' True after the simplified choice and False after the traditional one; before either choice
    ''' it keeps the Boolean default of False.
    ''' </summary>
    Public jiantiAZ As Boolean

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Me_MouseDown
    End Sub

    Private Sub Me_MouseDown(sender As Object, e As MouseEventArgs)
        ' Stores the negated click point within the form, so MouseMove can add it to the screen
        ' cursor to get the form's top-left corner. For example, a click at (30,10) with the
        ' cursor then at screen (500,300) places the form at (470,290), keeping the grabbed point
        ' under the cursor.
        mouseOffset = New Point(-e.X, -e.Y)
    End Sub
    Private Sub Me_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        ' Dragging only happens while the left button is held, and the offset is only refreshed by
        ' mouse-downs on the form surface, not on its child controls.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim pos As Point = Control.MousePosition
            pos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = pos
        End If

    End Sub
    ''' <summary>
    ''' Stays at (0,0) until the first MouseDown on the form.
    ''' </summary>
    Private mouseOffset As Point

    '* intial load
    Private Sub 欢迎界面_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        界面布置()

        ' The exit button's BackgroundImageLayout works as an enabled flag: the click, enter and
        ' leave handlers only act when it is Tile.
        exitbt.BackgroundImageLayout = ImageLayout.Tile '退出按钮
        exitbt.Image = My.Resources.退出图标a

    End Sub
    ''' <summary>
    ''' Several step groups share the same area, so their positions are set in code when the form
    ''' loads; only the group for the current step is visible at any time.
    ''' </summary>
    Private Sub 界面布置()
        '选择文体
        jianti.Location = New Point(139, 49)
        fanti.Location = New Point(139, 138)
        biaoti.Location = New Point(62, 51)
        '开始安装
        anzhuang.Location = New Point(133, 93)
        back.Location = New Point(68, 182)
        zhuyi.Location = New Point(109, 85)
        queding.Location = New Point(134, 134)
        quxiao.Location = New Point(227, 134)
        jindubi.Location = New Point(108, 87)
        jindutiao.Location = New Point(112, 123)
        lujingkuang.Location = New Point(117, 153)
        successl.Location = New Point(62, 112)

    End Sub

    'logo
    Private Sub logotime_Tick(sender As Object, e As EventArgs) Handles logotime.Tick

        ' BackgroundImageLayout records which logo image is showing, so each tick swaps between
        ' logo1 and logo2. If the layout is any value other than Tile or None, no case matches and
        ' the animation stops.
        Select Case logo.BackgroundImageLayout
            Case ImageLayout.Tile
                logo.Image = My.Resources.logo2
                logo.BackgroundImageLayout = ImageLayout.None
            Case ImageLayout.None
                logo.Image = My.Resources.logo1
                logo.BackgroundImageLayout = ImageLayout.Tile
        End Select

    End Sub
    Private Sub logo_Click(sender As Object, e As EventArgs) Handles logo.Click

        ' This only checks that some network connection exists, not that the page can actually be
        ' reached.
        If My.Computer.Network.IsAvailable = True Then
            网页窗口.WindowState = FormWindowState.Maximized
            网页窗口.Show()
        Else
            MsgBox("网络连接发生错误")
        End If

    End Sub

    '退出按钮
    Private Sub exitbt_Click(sender As Object, e As EventArgs) Handles exitbt.Click
        '仅当允许点击时
        If exitbt.BackgroundImageLayout = ImageLayout.Tile Then
            Me.Close()
        End If
    End Sub
    Private Sub exitbt_MouseDown(sender As Object, e As MouseEventArgs) Handles exitbt.MouseDown
        ' Unlike enter and leave, the pressed image is set without checking the enabled flag.
        exitbt.Image = My.Resources.退出图标c
    End Sub
    Private Sub exitbt_MouseEnter(sender As Object, e As EventArgs) Handles exitbt.MouseEnter
        '仅当允许点击时
        If exitbt.BackgroundImageLayout = ImageLayout.Tile Then
            exitbt.Image = My.Resources.退出图标b '退出按钮
        End If
    End Sub
    Private Sub exitbt_MouseLeave(sender As Object, e As EventArgs) Handles exitbt.MouseLeave
        '仅当允许点击时
        If exitbt.BackgroundImageLayout = ImageLayout.Tile Then
            exitbt.Image = My.Resources.退出图标a '退出按钮
        End If
    End Sub

    'jianti
    Private Sub jianti_Click(sender As Object, e As EventArgs) Handles jianti.Click
        ' Both script buttons are hidden first so that only the next step's controls are visible
        ' once jiantiIO runs.
        jianti.Visible = False
        fanti.Visible = False
        jiantiIO()
    End Sub
    Private Sub jianti_MouseDown(sender As Object, e As MouseEventArgs) Handles jianti.MouseDown
        jianti.Image = My.Resources.选文体文字_简体c
    End Sub
    Private Sub jianti_MouseEnter(sender As Object, e As EventArgs) Handles jianti.MouseEnter
        jianti.Image = My.Resources.选文体文字_简体b
    End Sub
    Private Sub jianti_MouseLeave(sender As Object, e As EventArgs) Handles jianti.MouseLeave
        jianti.Image = My.Resources.选文体文字_简体a
    End Sub
    ''' <summary>
    ''' Sets the flag, loads the simplified title and notice images, and then shows the install
    ''' step. fantiIO follows the same steps with traditional resources.
    ''' </summary>
    Private Sub jiantiIO()
        jiantiAZ = True
        wenti.Text = "简体"
        banben.Text = "第二版"
        biaoti.Image = My.Resources.标题文字_简体
        zhuyi.Image = My.Resources.注意_简体
        wenti.Visible = True
        banben.Visible = True
        biaoti.Visible = True
        anzhuang.Visible = True
        back.Visible = True
    End Sub

    'fanti
    Private Sub fanti_Click(sender As Object, e As EventArgs) Handles fanti.Click
        jianti.Visible = False
        fanti.Visible = False
        fantiIO()
    End Sub
    Private Sub fanti_MouseDown(sender As Object, e As MouseEventArgs) Handles fanti.MouseDown
        fanti.Image = My.Resources.选文体文字_繁体c
    End Sub
    Private Sub fanti_MouseEnter(sender As Object, e As EventArgs) Handles fanti.MouseEnter
        fanti.Image = My.Resources.选文体文字_繁体b
    End Sub
    Private Sub fanti_MouseLeave(sender As Object, e As EventArgs) Handles fanti.MouseLeave
        fanti.Image = My.Resources.选文体文字_繁体a
    End Sub
    ''' <summary>
    ''' Mirror of jiantiIO that clears the flag so later messages appear in traditional text.
    ''' </summary>
    Private Sub fantiIO()
        jiantiAZ = False
        wenti.Text = "繁體"
        banben.Text = "第二版"
        biaoti.Image = My.Resources.标题文字_繁体
        zhuyi.Image = My.Resources.注意_繁体
        wenti.Visible = True
        banben.Visible = True
        biaoti.Visible = True
        anzhuang.Visible = True
        back.Visible = True
    End Sub

    '返回
    Private Sub back_Click(sender As Object, e As EventArgs) Handles back.Click
        wenti.Visible = False
        banben.Visible = False
        biaoti.Visible = False
        anzhuang.Visible = False
        ' Hides any leftover success message so the script choice screen comes back clean.
        If successl.Visible = True Then
            successl.Visible = False
        End If
        back.Visible = False
        jianti.Visible = True
        fanti.Visible = True
    End Sub
    Private Sub back_MouseDown(sender As Object, e As MouseEventArgs) Handles back.MouseDown
        back.Image = My.Resources.返回文字c
    End Sub
    Private Sub back_MouseEnter(sender As Object, e As EventArgs) Handles back.MouseEnter
        back.Image = My.Resources.返回文字b
    End Sub
    Private Sub back_MouseLeave(sender As Object, e As EventArgs) Handles back.MouseLeave
        back.Image = My.Resources.返回文字a
    End Sub

    '开始安装
    Private Sub anzhuang_Click(sender As Object, e As EventArgs) Handles anzhuang.Click
        anzhuang.Visible = False
        back.Visible = False

        ' Looks in the native registry view first and then in the WOW6432Node view, where 32-bit
        ' programs' keys appear on 64-bit Windows. GetValue returns Nothing when the key or value
        ' is missing, and that result moves the lookup to the next step.
        Dim GamePath As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects", "InstallPath", Nothing)

        If GamePath Is Nothing Then
            GamePath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects", "InstallPath", Nothing)
            If GamePath Is Nothing Then
                ' The message language follows the script chosen earlier.
                Select Case jiantiAZ
                    Case True
                        MsgBox("没有找到《电影梦工厂：特技与特效》的安装路径，请手动输入！")
                    Case False
                        MsgBox("沒有找到「電影大亨：特技與特效」的安裝路徑，請手動輸入！")
                End Select
            Else
                lujingtext.Text = GamePath
            End If
        Else
            lujingtext.Text = GamePath
        End If
        ' The path box is shown whether or not a path was found, so the user can type one. When
        ' both lookups fail, lujingtext keeps whatever text it already had.
        lujingkuang.Visible = True
    End Sub
    Private Sub anzhuang_MouseDown(sender As Object, e As MouseEventArgs) Handles anzhuang.MouseDown
        anzhuang.Image = My.Resources.安装按钮c
    End Sub
    Private Sub anzhuang_MouseEnter(sender As Object, e As EventArgs) Handles anzhuang.MouseEnter
        anzhuang.Image = My.Resources.安装按钮b
    End Sub
    Private Sub anzhuang_MouseLeave(sender As Object, e As EventArgs) Handles anzhuang.MouseLeave
        anzhuang.Image = My.Resources.安装按钮a
    End Sub
    ''' <summary>
    ''' Accepting the path moves on to the notice and its confirm and cancel buttons, while nobt
    ''' returns to the install button.
    ''' </summary>
    Private Sub okbt_Click(sender As Object, e As EventArgs) Handles okbt.Click
        lujingkuang.Visible = False
        zhuyi.Visible = True
        queding.Visible = True
        quxiao.Visible = True
    End Sub
    Private Sub nobt_Click(sender As Object, e As EventArgs) Handles nobt.Click
        lujingkuang.Visible = False
        anzhuang.Visible = True
        back.Visible = True
    End Sub
    ''' <summary>
    ''' Swaps the confirmation controls for the percentage label and bar, then hands control to
    ''' 进度条.jindu.
    ''' </summary>
    Private Sub queding_Click(sender As Object, e As EventArgs) Handles queding.Click
        zhuyi.Visible = False
        queding.Visible = False
        quxiao.Visible = False
        jindubi.Visible = True
        jindutiao.Visible = True
        进度条.jindu()
    End Sub
    Private Sub queding_MouseDown(sender As Object, e As MouseEventArgs) Handles queding.MouseDown
        queding.Image = My.Resources.确定c
    End Sub
    Private Sub queding_MouseEnter(sender As Object, e As EventArgs) Handles queding.MouseEnter
        queding.Image = My.Resources.确定b
    End Sub
    Private Sub queding_MouseLeave(sender As Object, e As EventArgs) Handles queding.MouseLeave
        queding.Image = My.Resources.确定a
    End Sub
    Private Sub quxiao_Click(sender As Object, e As EventArgs) Handles quxiao.Click
        zhuyi.Visible = False
        queding.Visible = False
        quxiao.Visible = False
        anzhuang.Visible = True
        back.Visible = True
    End Sub
    Private Sub quxiao_MouseDown(sender As Object, e As MouseEventArgs) Handles quxiao.MouseDown
        quxiao.Image = My.Resources.取消c
    End Sub
    Private Sub quxiao_MouseEnter(sender As Object, e As EventArgs) Handles quxiao.MouseEnter
        quxiao.Image = My.Resources.取消b
    End Sub
    Private Sub quxiao_MouseLeave(sender As Object, e As EventArgs) Handles quxiao.MouseLeave
        quxiao.Image = My.Resources.取消a
    End Sub

    '进度条
    Public Sub jindutime_Tick(sender As Object, e As EventArgs) Handles jindutime.Tick
        ' Each tick shows 进度条.jindushuju with a percent sign and then calls jindutiaosz.
        jindubi.Text = 进度条.jindushuju & "%"
        进度条.jindutiaosz()
    End Sub

    '最小化按钮
    Private Sub zuixiahua_Click(sender As Object, e As EventArgs) Handles zuixiahua.Click
        ' The custom minimise button stands in for the standard caption button.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub zuixiahua_MouseDown(sender As Object, e As MouseEventArgs) Handles zuixiahua.MouseDown
        zuixiahua.Image = My.Resources.最小化按钮c
    End Sub

    Private Sub zuixiahua_MouseEnter(sender As Object, e As EventArgs) Handles zuixiahua.MouseEnter
        zuixiahua.Image = My.Resources.最小化按钮b
    End Sub

    Private Sub zuixiahua_MouseLeave(sender As Object, e As EventArgs) Handles zuixiahua.MouseLeave
        zuixiahua.Image = My.Resources.最小化按钮a
    End Sub

End Class
