''' <summary>
''' Installs one of two language-patch variants embedded as resources and drives a segmented
''' progress display on the welcome form. jindu turns on the form's timer and then runs openexe.
''' openexe writes the chosen installer to disk, has zhuce set the registry language values, runs
''' the installer and waits for it, moves the Data folder into the path typed on the form, renames
''' the audio folder and checks that the expected files exist. Each step adds to the shared counter
''' jindushuju, which jindutiaosz turns into visible bar segments, calling shicl to fill earlier
''' ones. The variant flag on the welcome form picks the file names, folder names, registry values
''' and messages on each branch.
''' </summary>
Module 进度条
    ''' <summary>
    ''' Progress score that starts at 0 and only grows. openexe raises it in steps of 10 or 20, and
    ''' jindutiaosz reads it with ranges that expect values from 1 to 100.
    ''' </summary>
    Public jindushuju As Integer = 0
    ''' <summary>
    ''' Enables the welcome form's timer before calling openexe, so the timer is already on when the
    ''' install work starts. openexe does not return until the installer process has exited and the
    ''' checks are done.
    ''' </summary>
    Sub jindu()
        欢迎界面.jindutime.Enabled = True
        openexe()
    End Sub
    ''' <summary>
    ''' Runs the install in two passes over the variant flag. The first pass writes the installer
    ''' file, and the second runs the matching install branch. Each branch ends either at its error
    ''' label, which leaves the sub, or by jumping to the 成功 label, which shows the success state
    ''' and the web form.
    ''' </summary>
    Sub openexe()
        ' True selects the simplified files, False the traditional ones.
        Select Case 欢迎界面.jiantiAZ
            Case False
                ' Writes the resource bytes to a file in the current working directory.
                ' FileMode.Create overwrites a file left by an earlier run, and the same relative
                ' name is what Process.Start and the later FileExists check use.
                Dim resBytes = My.Resources.TMCHT
                Dim fs = New System.IO.FileStream("TMCHT.exe", System.IO.FileMode.Create)
                fs.Write(resBytes, 0, resBytes.Length)
                fs.Close()
                ' Writing the installer counts for the first 20 points, which falls in
                ' jindutiaosz's 11 To 20 range, so segment P02 is shown.
                jindushuju = jindushuju + 20
            Case True
                Dim resBytes = My.Resources.TMCHS
                Dim fs = New System.IO.FileStream("TMCHS.exe", System.IO.FileMode.Create)
                fs.Write(resBytes, 0, resBytes.Length)
                fs.Close()
                jindushuju = jindushuju + 20
        End Select
        Select Case 欢迎界面.jiantiAZ
            Case True
                ' Registry values are written before the installer runs. An exception from zhuce,
                ' such as a refused write to HKEY_LOCAL_MACHINE, leaves openexe before the
                ' installer starts, because nothing here catches it.
                zhuce()
                jindushuju = jindushuju + 10
                ' Process.Start with a bare file name finds the installer in the working
                ' directory. WaitForExit blocks this sub until that process ends, and Close and
                ' Dispose then release the process handle.
                Dim TMCHS = Process.Start("TMCHS.exe")
                TMCHS.WaitForExit()
                TMCHS.Close()
                TMCHS.Dispose()
                jindushuju = jindushuju + 20
                ' Moves the Data folder from the working directory into the chosen game path. The
                ' True argument lets its files overwrite those of an existing Data folder there
                ' instead of failing.
                My.Computer.FileSystem.MoveDirectory("Data", 欢迎界面.lujingtext.Text & "\Data", True)
                jindushuju = jindushuju + 20
                ' Tries known audio folder names in a fixed order, en-uk, then en-us, then ch-tra,
                ' and renames the first one found to ch-si. RenameDirectory takes only the new
                ' name, not a full path. If ch-si already exists nothing is renamed, and if none
                ' is found the user is asked to rename it by hand. Every outcome adds the same 10
                ' points, so the total does not depend on which folder existed.
                If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\en-uk") Then
                    My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\en-uk", "ch-si")
                    jindushuju = jindushuju + 10
                Else
                    If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\en-us") Then
                        My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\en-us", "ch-si")
                        jindushuju = jindushuju + 10
                    Else
                        If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\ch-tra") Then
                            My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\ch-tra", "ch-si")
                            jindushuju = jindushuju + 10
                        Else
                            If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\ch-si") Then
                                jindushuju = jindushuju + 10
                            Else
                                ' The message asks the user to rename the xx-xx folder under
                                ' Data\Audio to ch-si. The step is still counted and the checks
                                ' below still run.
                                MsgBox("请手动将" & 欢迎界面.lujingtext.Text & "\Data\Audio下的xx-xx(x为任一个英文字母)改为ch-si")
                                jindushuju = jindushuju + 10
                            End If
                        End If
                    End If
                End If
                ' All four results are captured before any branch runs, so the installer file is
                ' tested before the shell command deletes it.
                Dim shifouanzhuangchengxu As Boolean
                Dim shifouchunzaiziti As Boolean
                Dim shifouchunzaiwenben As Boolean
                Dim shifouchunzairanhua As Boolean
                ' If the unpacked installer is still present, it is deleted first. Fonts, text and
                ' language.txt are checked either way.
                shifouanzhuangchengxu = My.Computer.FileSystem.FileExists("TMCHS.exe")
                shifouchunzaiziti = My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\fonts\ch-si")
                shifouchunzaiwenben = My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\text\ch-si")
                shifouchunzairanhua = My.Computer.FileSystem.FileExists(欢迎界面.lujingtext.Text & "\Data\language.txt")
                Select Case shifouanzhuangchengxu
                    Case True

                        ' By default Shell starts cmd without waiting for it, so the delete can
                        ' still be running while the checks below execute. The deletion's outcome
                        ' plays no part in deciding success.
                        Shell("cmd.exe /c del TMCHS.exe /f /s /q", vbMinimizedFocus)
                        ' Jumps to the shared check label, so the deleted case and the not-found
                        ' case run the same three checks.
                        GoTo 检查
                    Case Else
检查:                   Select Case shifouchunzaiziti
                            Case False
                                GoTo 未知
                        End Select
                        Select Case shifouchunzaiwenben
                            Case False
                                GoTo 未知
                        End Select
                        Select Case shifouchunzairanhua
                            Case False
                                GoTo 未知
                        End Select
                        ' On success the simplified total is 20+10+20+20+10+20 = 100.
                        jindushuju = jindushuju + 20
                        ' Skips the error block and the whole traditional branch, landing on the
                        ' 成功 label after the outer Select.
                        GoTo 成功
                        '出现未知的错误
未知:                   MsgBox("WOW，你很幸运！恭喜你出错了，重新安装汉化补丁可以解决问题！")
                        欢迎界面.jindubi.Visible = False
                        欢迎界面.jindutiao.Visible = False
                        欢迎界面.anzhuang.Visible = True
                        欢迎界面.back.Visible = True
                        ' Leaving here skips the 成功 label, so neither the success text nor the web
                        ' form appears after a failed check. The install and back buttons are
                        ' shown again so the user can retry.
                        Exit Sub
                End Select
            ' The traditional branch follows the same sequence and point steps as the simplified
            ' one, with TMCHT.exe and ch-tra in place of TMCHS.exe and ch-si.
            Case False
                zhuce()
                jindushuju = jindushuju + 10
                ' Blocks until the traditional installer exits; its output is then taken from the
                ' working directory's Data folder by the move below.
                Dim TMCHT = Process.Start("TMCHT.exe")
                TMCHT.WaitForExit()
                TMCHT.Close()
                TMCHT.Dispose()
                jindushuju = jindushuju + 20
                My.Computer.FileSystem.MoveDirectory("Data", 欢迎界面.lujingtext.Text & "\Data", True)
                jindushuju = jindushuju + 20
                ' Same rename order for this variant, except that ch-si is one of the names
                ' renamed away and ch-tra is the name that counts as already done.
                If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\en-uk") Then
                    My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\en-uk", "ch-tra")
                    jindushuju = jindushuju + 10
                Else
                    If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\en-us") Then
                        My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\en-us", "ch-tra")
                        jindushuju = jindushuju + 10
                    Else
                        If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\ch-si") Then
                            My.Computer.FileSystem.RenameDirectory(欢迎界面.lujingtext.Text & "\Data\Audio\ch-si", "ch-tra")
                            jindushuju = jindushuju + 10
                        Else
                            If My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\Audio\ch-tra") Then
                                jindushuju = jindushuju + 10
                            Else
                                MsgBox("請手動將" & 欢迎界面.lujingtext.Text & "\Data\Audio下的xx-xx(x為任一英文字母)改為ch-tra")
                                jindushuju = jindushuju + 10
                            End If
                        End If
                    End If
                End If
                Dim shifouanzhuangchengxu As Boolean
                Dim shifouchunzaiziti As Boolean
                Dim shifouchunzaiwenben As Boolean
                Dim shifouchunzairanhua As Boolean
                ' Tested before the delete command below, as in the simplified branch.
                shifouanzhuangchengxu = My.Computer.FileSystem.FileExists("TMCHT.exe")
                shifouchunzaiziti = My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\fonts\ch-tra")
                shifouchunzaiwenben = My.Computer.FileSystem.DirectoryExists(欢迎界面.lujingtext.Text & "\Data\text\ch-tra")
                shifouchunzairanhua = My.Computer.FileSystem.FileExists(欢迎界面.lujingtext.Text & "\Data\language.txt")
                Select Case shifouanzhuangchengxu
                    Case True

                        ' Runs cmd without waiting, as in the simplified branch, and then joins
                        ' the shared checks.
                        Shell("cmd.exe /c del TMCHT.exe /f /s /q", vbMinimizedFocus)
                        GoTo 检查11
                    Case Else
检查11:                 Select Case shifouchunzaiziti
                            Case False
                                GoTo 未知11
                        End Select
                        Select Case shifouchunzaiwenben
                            Case False
                                GoTo 未知11
                        End Select
                        Select Case shifouchunzairanhua
                            Case False
                                GoTo 未知11
                        End Select
                        ' These final 20 points bring the traditional total to 100 too, the top of
                        ' jindutiaosz's last range.
                        jindushuju = jindushuju + 20
                        GoTo 成功
                        '出现未知的错误
未知11:                 MsgBox("WOW，你很幸運！恭喜你出錯了，重新安裝漢化補丁可以解決問題！")
                        欢迎界面.jindubi.Visible = False
                        欢迎界面.jindutiao.Visible = False
                        欢迎界面.anzhuang.Visible = True
                        欢迎界面.back.Visible = True
                        Exit Sub
                End Select
        End Select
        '安装完成
成功:
        ' Reached only through the GoTo 成功 jumps from either branch. The flag is read again only
        ' to pick the success text in the matching script. The form 网页窗口 is then restored to
        ' Normal and shown.
        Select Case 欢迎界面.jiantiAZ
            Case False
                欢迎界面.successl.Text = "安裝完成"
                欢迎界面.jindubi.Visible = False
                欢迎界面.jindutiao.Visible = False
                欢迎界面.successl.Visible = True
                欢迎界面.back.Visible = True
            Case True
                欢迎界面.successl.Text = "安装完成"
                欢迎界面.jindubi.Visible = False
                欢迎界面.jindutiao.Visible = False
                欢迎界面.successl.Visible = True
                欢迎界面.back.Visible = True
        End Select
        网页窗口.WindowState = FormWindowState.Normal
        网页窗口.Show()
    End Sub
    ''' <summary>
    ''' Maps jindushuju onto ten segments, one per band of 10 points. A value from n*10+1 to n*10+10
    ''' shows segment n+1 and calls shicl(n) to fill one earlier gap. For example, 50 falls in 41 To
    ''' 50, so shicl(4) runs and P05 is shown. A value of 0, or one above 100, matches no case and
    ''' changes nothing.
    ''' </summary>
    Sub jindutiaosz()
        Select Case jindushuju
            Case 1 To 10
                欢迎界面.p01.Visible = True
            Case 11 To 20
                shicl(1)
                欢迎界面.P02.Visible = True
            Case 21 To 30
                shicl(2)
                欢迎界面.P03.Visible = True
            Case 31 To 40
                shicl(3)
                欢迎界面.P04.Visible = True
            Case 41 To 50
                shicl(4)
                欢迎界面.P05.Visible = True
            Case 51 To 60
                shicl(5)
                欢迎界面.P06.Visible = True
            Case 61 To 70
                shicl(6)
                欢迎界面.P07.Visible = True
            Case 71 To 80
                shicl(7)
                欢迎界面.P08.Visible = True
            Case 81 To 90
                shicl(8)
                欢迎界面.P09.Visible = True
            Case 91 To 100
                shicl(9)
                欢迎界面.P10.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Shows at most one hidden segment per call. It walks from p01 up to the segment numbered by
    ''' shu, makes the first hidden one visible and stops there. For example, shicl(4) with p01 and
    ''' P02 visible and P03 hidden shows only P03, leaving P04 for a later call. shu is declared
    ''' without a type, and a value outside 1 to 9 matches no case.
    ''' </summary>
    Sub shicl(ByVal shu)
        Select Case shu                                            '显示全部先前的进度条
            Case 1
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                End If
            Case 2
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    End If
                End If
            Case 3
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        End If
                    End If
                End If
            Case 4
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            End If
                        End If
                    End If
                End If
            Case 5
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            Else
                                If 欢迎界面.P05.Visible = False Then
                                    欢迎界面.P05.Visible = True
                                End If
                            End If
                        End If
                    End If
                End If
            Case 6
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            Else
                                If 欢迎界面.P05.Visible = False Then
                                    欢迎界面.P05.Visible = True
                                Else
                                    If 欢迎界面.P06.Visible = False Then
                                        欢迎界面.P06.Visible = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 7
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            Else
                                If 欢迎界面.P05.Visible = False Then
                                    欢迎界面.P05.Visible = True
                                Else
                                    If 欢迎界面.P06.Visible = False Then
                                        欢迎界面.P06.Visible = True
                                    Else
                                        If 欢迎界面.P07.Visible = False Then
                                            欢迎界面.P07.Visible = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 8
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            Else
                                If 欢迎界面.P05.Visible = False Then
                                    欢迎界面.P05.Visible = True
                                Else
                                    If 欢迎界面.P06.Visible = False Then
                                        欢迎界面.P06.Visible = True
                                    Else
                                        If 欢迎界面.P07.Visible = False Then
                                            欢迎界面.P07.Visible = True
                                        Else
                                            If 欢迎界面.P08.Visible = False Then
                                                欢迎界面.P08.Visible = True
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 9
                If 欢迎界面.p01.Visible = False Then
                    欢迎界面.p01.Visible = True
                Else
                    If 欢迎界面.P02.Visible = False Then
                        欢迎界面.P02.Visible = True
                    Else
                        If 欢迎界面.P03.Visible = False Then
                            欢迎界面.P03.Visible = True
                        Else
                            If 欢迎界面.P04.Visible = False Then
                                欢迎界面.P04.Visible = True
                            Else
                                If 欢迎界面.P05.Visible = False Then
                                    欢迎界面.P05.Visible = True
                                Else
                                    If 欢迎界面.P06.Visible = False Then
                                        欢迎界面.P06.Visible = True
                                    Else
                                        If 欢迎界面.P07.Visible = False Then
                                            欢迎界面.P07.Visible = True
                                        Else
                                            If 欢迎界面.P08.Visible = False Then
                                                欢迎界面.P08.Visible = True
                                            Else
                                                If 欢迎界面.P09.Visible = False Then
                                                    欢迎界面.P09.Visible = True
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Writes the language settings for the selected variant into HKEY_LOCAL_MACHINE, after first
    ''' choosing between the Wow6432Node path and the plain SOFTWARE path. Registry.SetValue creates
    ''' a missing key, so values are written even where the key does not exist yet. Writes to this
    ''' hive need administrator rights, and a refused write raises an exception out of this sub.
    ''' </summary>
    Sub zhuce()
        ' Defaults to the plain SOFTWARE path unless the lookup below finds the key.
        Dim shi64wei As Boolean = False
        Try
            ' shi64wei becomes True only when the Wow6432Node key exists. OpenSubKey returns Nothing
            ' when the key is absent.
            Dim wow = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node")
            If wow IsNot Nothing Then
                shi64wei = True               '64位
                wow.Close()
            End If
        Finally
            ' Closes the LocalMachine base key even if OpenSubKey throws. Such an exception still
            ' leaves the sub, because there is no Catch.
            My.Computer.Registry.LocalMachine.Close()
        End Try
        ' Reads the same variant flag as openexe, which ties these registry values to the
        ' installer and folder names chosen there.
        Select Case 欢迎界面.jiantiAZ
            Case False
                ' When shi64wei is True the values go under Wow6432Node. When it is False they go
                ' directly under SOFTWARE. Both game keys, TheMovies and TheMovies Stunts &
                ' Effects, get LanguageCode and Language, but only TheMovies gets
                ' LHProductLanguage.
                Select Case shi64wei
                    Case True
                        ' Every value is passed as a string, so each is stored as a string value,
                        ' including the numeric-looking Language entry.
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "LanguageCode", "CHT")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "Language", "1028")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "LHProductLanguage", "CH-TRA")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects", "LanguageCode", "CHT")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects", "Language", "1028")
                    Case False
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "LanguageCode", "CHT")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "Language", "1028")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "LHProductLanguage", "CH-TRA")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects", "LanguageCode", "CHT")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects", "Language", "1028")
                End Select

            ' The simplified branch.
            Case True
                ' The same five writes as the traditional branch, with CHS, 2052 and ch-si as the
                ' values.
                Select Case shi64wei
                    Case True
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "LanguageCode", "CHS")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "Language", "2052")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies", "LHProductLanguage", "ch-si")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects", "LanguageCode", "CHS")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects", "Language", "2052")
                    Case False
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "LanguageCode", "CHS")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "Language", "2052")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies", "LHProductLanguage", "ch-si")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects", "LanguageCode", "CHS")
                        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects", "Language", "2052")
                End Select
        End Select

    End Sub
End Module
