''' <summary>
''' Drives the welcome window's install flow end to end. 安装 builds a fresh working folder and game
''' folder, picks a script and confirms the install. 确认装好 then checks the unpacked folders, that the
''' installer file is gone, the window's finished state, the progress count and the registry values.
''' Both reset the shared registry keys and progress count first, because forms, registry and
''' current directory outlive each test.
''' </summary>
Public Class 安装Tests

    ' Makes a working folder and a game folder holding Data\Audio\<音频>, then confirms the
    ' install of the chosen script as a user does. Returns the game folder. With 装不全, a file
    ' named Data\fonts left in the working folder stops the installer before it writes anything.
    Function 安装(简体 As Boolean, 音频 As String, Optional 装不全 As Boolean = False) As String
        ' A random folder under temp keeps each run apart, so leftovers from an earlier run can't
        ' satisfy the checks.
        Dim 根 = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim 游戏 = Path.Combine(根, "game")
        Directory.CreateDirectory(Path.Combine(游戏, "Data", "Audio", 音频))
        Directory.CreateDirectory(Path.Combine(根, "work"))
        If 装不全 Then
            Directory.CreateDirectory(Path.Combine(根, "work", "Data"))
            File.WriteAllText(Path.Combine(根, "work", "Data", "fonts"), "")
        End If
        ' The installer unpacks into the current directory, so it must point at work before the
        ' window is created.
        Environment.CurrentDirectory = Path.Combine(根, "work")
        清空游戏键()
        进度条.jindushuju = 0

        ' 新界面 drops the old default instances, so the checks read the forms this run created.
        Dim 界面 = 新界面()
        触发(If(简体, 界面.jianti, 界面.fanti), "OnClick")
        界面.lujingtext.Text = 游戏
        触发(界面.queding, "OnClick")
        Return 游戏
    End Function

    ''' <summary>
    ''' 语言 names the unpacked folder, 安装器 the installer file that must vanish, 完成 the finished text,
    ''' and 语言代码 and 语言号 the registry values expected.
    ''' </summary>
    Sub 确认装好(游戏 As String, 语言 As String, 安装器 As String, 完成 As String, 语言代码 As String, 语言号 As String)
        For Each 项 In {"fonts", "text", "Audio"}
            Assert.True(Directory.Exists(Path.Combine(游戏, "Data", 项, 语言)), 项)
        Next
        ' Exactly one audio folder may remain: for example, en-uk going in must leave only ch-si.
        Assert.Single(Directory.GetDirectories(Path.Combine(游戏, "Data", "Audio")))
        Assert.True(File.Exists(Path.Combine(游戏, "Data", "language.txt")))
        ' Removal may lag, so this polls for up to 30 seconds (300 tries, 100 ms apart).
        Assert.True(等到(Function() Not File.Exists(安装器)))
        Assert.True(MyProject.Forms.欢迎界面.successl.Visible)
        Assert.Equal(完成, MyProject.Forms.欢迎界面.successl.Text)
        Assert.True(MyProject.Forms.网页窗口.Visible)
        ' 安装 zeroed the count, so 100 shows the progress ran to the end in this run.
        Assert.Equal(100, 进度条.jindushuju)
        Assert.Equal(语言代码, Registry.GetValue(游戏键, "LanguageCode", Nothing))
        Assert.Equal(语言号, Registry.GetValue(游戏键, "Language", Nothing))
    End Sub

    <Fact>
    Sub queding_简体安装到游戏()
        确认装好(安装(True, "en-uk"), "ch-si", "TMCHS.exe", "安装完成", "CHS", "2052")
    End Sub

    <Fact>
    Sub queding_繁体安装到游戏()
        确认装好(安装(False, "en-us"), "ch-tra", "TMCHT.exe", "安裝完成", "CHT", "1028")
    End Sub

    ''' <summary>
    ''' Audio already in the target script still counts as done; the two installs use separate temp
    ''' folders.
    ''' </summary>
    <Fact>
    Sub 音频已是该文体时算作完成()
        确认装好(安装(True, "ch-si"), "ch-si", "TMCHS.exe", "安装完成", "CHS", "2052")
        确认装好(安装(False, "ch-tra"), "ch-tra", "TMCHT.exe", "安裝完成", "CHT", "1028")
    End Sub

    <Fact>
    Sub queding_安装器没装全时报错_不算完成()
        For Each 简体 In {True, False}
            Dim 游戏 As String = Nothing
            ' Exactly one box must appear. 游戏 is set inside the lambda because the box blocks
            ' until the timer closes it.
            Assert.Equal(1, 应答消息框(Sub() 游戏 = 安装(简体, "en-uk", 装不全:=True)))
            Assert.False(Directory.Exists(Path.Combine(游戏, "Data", "text")))
            Assert.False(MyProject.Forms.欢迎界面.successl.Visible)
            ' The install and back buttons stay shown, so the user can try again.
            Assert.True(MyProject.Forms.欢迎界面.anzhuang.Visible)
            Assert.True(MyProject.Forms.欢迎界面.back.Visible)
            Assert.False(MyProject.Forms.网页窗口.Visible)
            ' Even a failed install leaves no installer file behind.
            Assert.True(等到(Function() Not File.Exists(If(简体, "TMCHS.exe", "TMCHT.exe"))))
        Next
    End Sub

    <Fact>
    Sub zhuce_有Wow6432Node时写入其下_否则写入SOFTWARE()
        清空游戏键()
        ' Once Wow6432Node exists, zhuce must write beneath it.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Wow6432Node").Close()
        MyProject.Forms.欢迎界面.jiantiAZ = True
        进度条.zhuce()
        Assert.Equal("CHS", Registry.GetValue(游戏键64, "LanguageCode", Nothing))
        ' Only one location is written, never both.
        Assert.Null(Registry.GetValue(游戏键, "LanguageCode", Nothing))

        清空游戏键()
        ' 清空游戏键 has just deleted Wow6432Node if it was empty, so this run takes the plain SOFTWARE
        ' branch.
        MyProject.Forms.欢迎界面.jiantiAZ = False
        进度条.zhuce()
        Assert.Equal("CHT", Registry.GetValue(游戏键, "LanguageCode", Nothing))
        Assert.Null(Registry.GetValue(游戏键64, "LanguageCode", Nothing))
        清空游戏键()
    End Sub
End Class
