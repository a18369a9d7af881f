Imports 图 = SELDALIX.My.Resources.Resources

''' <summary>
''' Each test raises a control's own events directly, as a user or timer would, then checks
''' visibility, images, text or registry effects. Most start from 新界面, so state from earlier tests
''' doesn't carry over.
''' </summary>
Public Class 欢迎界面Tests

    <Fact>
    Sub 启动_主窗体是默认实例_居中无边框_有背景图标和动画标志()
        ' Clearing the default instance lets OnCreateMainForm create a new one; the test then
        ' checks that the main form is that same instance.
        MyProject.Forms.欢迎界面 = Nothing
        Dim 程序 = MyProject.Application
        Dim 程序类 = GetType(ApplicationServices.WindowsFormsApplicationBase)
        程序类.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(程序, Nothing)
        Dim 界面 = MyProject.Forms.欢迎界面
        Assert.Same(界面, 程序类.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(程序))
        界面.Show()

        Dim 屏幕 = Screen.PrimaryScreen.WorkingArea
        ' Centred means equal margins: 2·Left + Width equals the area's width plus 2·X, within a
        ' pixel. For example, a 601-wide form on a 1920 area at X 0 sits at Left 659 or 660,
        ' giving −1 or +1.
        Assert.InRange(界面.Left * 2 + 界面.Width - 屏幕.Width - 屏幕.X * 2, -1, 1)
        Assert.InRange(界面.Top * 2 + 界面.Height - 屏幕.Height - 屏幕.Y * 2, -1, 1)
        Assert.Equal(FormBorderStyle.None, 界面.FormBorderStyle)
        Assert.NotNull(界面.BackgroundImage)
        Assert.NotNull(界面.Icon)
        Assert.True(界面.jianti.Visible And 界面.fanti.Visible)
        Assert.Equal(New Point(139, 49), 界面.jianti.Location)
        ' The timer runs from load, and each tick flips the logo, first to logo2 and then back to
        ' logo1.
        Assert.True(界面.logotime.Enabled)
        触发(界面.logotime, "OnTick")
        Assert.True(同图(界面.logo.Image, 图.logo2))
        触发(界面.logotime, "OnTick")
        Assert.True(同图(界面.logo.Image, 图.logo1))
    End Sub

    <Fact>
    Sub 拖动_按下左键移动鼠标窗口跟随()
        Dim 界面 = 新界面()
        触发(界面, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 10, 0))
        触发(界面, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 45, 12, 0))
        ' Whatever coordinates the move event carries, the pressed point (40,10) must end up under
        ' the real cursor, so Location is the cursor minus that offset.
        Dim 光标 = Control.MousePosition
        Assert.Equal(New Point(光标.X - 40, 光标.Y - 10), 界面.Location)
    End Sub

    <Fact>
    Sub zuixiahua_最小化_图随悬停和按下变化()
        Dim 界面 = 新界面()
        触发(界面.zuixiahua, "OnMouseEnter")
        ' Hover shows b, pressing shows c, and leaving restores a.
        Assert.True(同图(界面.zuixiahua.Image, 图.最小化按钮b))
        触发(界面.zuixiahua, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.True(同图(界面.zuixiahua.Image, 图.最小化按钮c))
        触发(界面.zuixiahua, "OnClick")
        ' Minimizing goes through the window manager, so the state is polled rather than read at
        ' once.
        Assert.True(等到(Function() 界面.WindowState = FormWindowState.Minimized))
        触发(界面.zuixiahua, "OnMouseLeave")
        Assert.True(同图(界面.zuixiahua.Image, 图.最小化按钮a))
    End Sub

    <Fact>
    Sub exitbt_载入后关闭程序_图随悬停和按下变化()
        Dim 界面 = 新界面()
        ' After load the button shows image a.
        Assert.True(同图(界面.exitbt.Image, 图.退出图标a))
        触发(界面.exitbt, "OnMouseEnter")
        Assert.True(同图(界面.exitbt.Image, 图.退出图标b))
        触发(界面.exitbt, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.True(同图(界面.exitbt.Image, 图.退出图标c))
        触发(界面.exitbt, "OnClick")
        ' Closing a form shown modelessly disposes it, so IsDisposed shows the click closed it.
        Assert.True(界面.IsDisposed)
    End Sub

    <Fact>
    Sub exitbt_载入前不关闭也不换图()
        ' The instance is created but never shown, so Load hasn't run.
        MyProject.Forms.欢迎界面 = Nothing
        Dim 界面 = MyProject.Forms.欢迎界面
        触发(界面.exitbt, "OnMouseEnter")
        ' Before Load, hover leaves image d in place and a click closes nothing.
        Assert.True(同图(界面.exitbt.Image, 图.退出图标d))
        触发(界面.exitbt, "OnClick")
        Assert.False(界面.IsDisposed)
    End Sub

    <Fact>
    Sub logo_有网络时最大化打开网页窗口()
        ' Without a network logo_Click opens a modal message, which a test can't answer.
        If Not Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then Return
        Dim 界面 = 新界面()
        触发(界面.logo, "OnClick")
        Assert.True(MyProject.Forms.网页窗口.Visible)
        ' Mono keeps reporting Normal here, so the window manager's maximizing is seen by the size.
        Assert.True(等到(Function() MyProject.Forms.网页窗口.Width >= Screen.PrimaryScreen.WorkingArea.Width))
    End Sub

    <Fact>
    Sub jianti_显示简体的标题版本和按钮()
        Dim 界面 = 新界面()
        触发(界面.jianti, "OnClick")
        Assert.False(界面.jianti.Visible Or 界面.fanti.Visible)
        ' jiantiAZ records the chosen script; zhuce reads it to write CHS or CHT.
        Assert.True(界面.jiantiAZ)
        Assert.Equal("简体", 界面.wenti.Text)
        Assert.Equal("第二版", 界面.banben.Text)
        Assert.True(界面.biaoti.Visible And 界面.wenti.Visible And 界面.banben.Visible And 界面.anzhuang.Visible And 界面.back.Visible)
    End Sub

    <Fact>
    Sub fanti_显示繁体的标题版本和按钮()
        Dim 界面 = 新界面()
        触发(界面.fanti, "OnClick")
        Assert.False(界面.jianti.Visible Or 界面.fanti.Visible)
        ' Only the script text is checked here, not the version.
        Assert.False(界面.jiantiAZ)
        Assert.Equal("繁體", 界面.wenti.Text)
        Assert.True(界面.biaoti.Visible And 界面.wenti.Visible And 界面.banben.Visible And 界面.anzhuang.Visible And 界面.back.Visible)
    End Sub

    <Fact>
    Sub back_回到选文体并藏起完成字样()
        Dim 界面 = 新界面()
        触发(界面.jianti, "OnClick")
        界面.successl.Visible = True
        触发(界面.back, "OnClick")
        Assert.True(界面.jianti.Visible And 界面.fanti.Visible)
        Assert.False(界面.successl.Visible Or 界面.anzhuang.Visible Or 界面.back.Visible Or 界面.wenti.Visible)
    End Sub

    <Fact>
    Sub anzhuang_从注册表取游戏路径并打开路径框()
        清空游戏键()
        ' An InstallPath under the plain SOFTWARE key is read first.
        Registry.SetValue(游戏键, "InstallPath", "C:\游戏")
        Dim 界面 = 新界面()
        触发(界面.jianti, "OnClick")
        触发(界面.anzhuang, "OnClick")
        Assert.Equal("C:\游戏", 界面.lujingtext.Text)
        Assert.True(界面.lujingkuang.Visible)
        Assert.False(界面.anzhuang.Visible Or 界面.back.Visible)
        清空游戏键()
    End Sub

    <Fact>
    Sub anzhuang_普通键没有时取Wow6432Node的路径()
        清空游戏键()
        ' The plain key exists but lacks InstallPath, so the path must come from the Wow6432Node
        ' key and not from the plain key merely being present.
        Registry.SetValue(游戏键, "Language", "1033")
        Registry.SetValue(游戏键64, "InstallPath", "D:\游戏")
        Dim 界面 = 新界面()
        触发(界面.fanti, "OnClick")
        触发(界面.anzhuang, "OnClick")
        Assert.Equal("D:\游戏", 界面.lujingtext.Text)
        清空游戏键()
    End Sub

    <Fact>
    Sub 路径框_确定到注意事项_取消回到安装按钮()
        Dim 界面 = 新界面()
        触发(界面.jianti, "OnClick")
        界面.lujingkuang.Visible = True
        界面.anzhuang.Visible = False
        界面.back.Visible = False
        触发(界面.okbt, "OnClick")
        Assert.False(界面.lujingkuang.Visible)
        Assert.True(界面.zhuyi.Visible And 界面.queding.Visible And 界面.quxiao.Visible)

        界面.lujingkuang.Visible = True
        触发(界面.nobt, "OnClick")
        Assert.False(界面.lujingkuang.Visible)
        Assert.True(界面.anzhuang.Visible And 界面.back.Visible)
    End Sub

    <Fact>
    Sub quxiao_回到安装按钮()
        Dim 界面 = 新界面()
        触发(界面.jianti, "OnClick")
        界面.anzhuang.Visible = False
        界面.back.Visible = False
        界面.zhuyi.Visible = True
        界面.queding.Visible = True
        界面.quxiao.Visible = True
        触发(界面.quxiao, "OnClick")
        Assert.False(界面.zhuyi.Visible Or 界面.queding.Visible Or 界面.quxiao.Visible)
        Assert.True(界面.anzhuang.Visible And 界面.back.Visible)
    End Sub

    <Fact>
    Sub jindutime_百分比和进度块跟随计数()
        Dim 界面 = 新界面()
        界面.jindubi.Visible = True
        界面.jindutiao.Visible = True
        进度条.jindushuju = 35
        触发(界面.jindutime, "OnTick")
        Assert.Equal("35%", 界面.jindubi.Text)
        Assert.True(界面.p01.Visible And 界面.P04.Visible)
        Assert.False(界面.P02.Visible Or 界面.P05.Visible)
    End Sub

    <Fact>
    Sub jindutiaosz_每次补上一个先前的进度块_超出100不变()
        Dim 界面 = 新界面()
        界面.jindutiao.Visible = True
        进度条.jindushuju = 30
        进度条.jindutiaosz()
        Assert.True(界面.p01.Visible And 界面.P03.Visible)
        Assert.False(界面.P02.Visible)
        进度条.jindutiaosz()
        Assert.True(界面.P02.Visible)

        进度条.jindushuju = 101
        进度条.jindutiaosz()
        ' Past 100 a call changes nothing: neither the next missing block P04 nor P10 appears.
        Assert.False(界面.P04.Visible Or 界面.P10.Visible)
    End Sub
End Class
