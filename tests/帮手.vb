' The forms are default instances kept per thread and the registry is shared, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module 帮手
    Public Const 游戏键 As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Lionhead Studios Ltd\TheMovies Stunts & Effects"
    Public Const 游戏键64 As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Lionhead Studios Ltd\TheMovies Stunts & Effects"

    ' A new default instance of the welcome window, shown, so that its Load has run.
    Function 新界面() As SELDALIX.欢迎界面
        MyProject.Forms.欢迎界面 = Nothing
        MyProject.Forms.网页窗口 = Nothing
        MyProject.Forms.欢迎界面.Show()
        Return MyProject.Forms.欢迎界面
    End Function

    ' Raises an event on the control itself (OnClick, OnMouseEnter, OnTick...), as a user or the timer does.
    Sub 触发(对象 As Object, 方法 As String, Optional e As EventArgs = Nothing)
        对象.GetType().GetMethod(方法, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(对象, {If(e, EventArgs.Empty)})
    End Sub

    ' The placeholder art is one plain colour per image, so a pixel tells which image is shown.
    Function 同图(图 As Image, 资源 As Bitmap) As Boolean
        Return CType(图, Bitmap).GetPixel(0, 0) = 资源.GetPixel(0, 0)
    End Function

    ' Removes the game keys the tests write, and a Wow6432Node key left empty.
    Sub 清空游戏键()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Lionhead Studios Ltd", False)
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Wow6432Node\Lionhead Studios Ltd", False)
        Using 键 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node")
            If 键 IsNot Nothing AndAlso 键.SubKeyCount = 0 AndAlso 键.ValueCount = 0 Then Registry.LocalMachine.DeleteSubKey("SOFTWARE\Wow6432Node")
        End Using
    End Sub

    ' Runs 动作, pressing OK on each message box it shows as a user does, and counts them.
    Function 应答消息框(动作 As Action) As Integer
        Dim 次数 = 0
        Using 定时器 As New Timer With {.Interval = 300}
            AddHandler 定时器.Tick, Sub()
                                        For Each 窗 In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            窗.Close()
                                            次数 += 1
                                        Next
                                    End Sub
            定时器.Start()
            动作()
        End Using
        Return 次数
    End Function

    ' Waits for what another process or the window manager does, handling the window's events meanwhile.
    Function 等到(条件 As Func(Of Boolean)) As Boolean
        For i = 1 To 300
            Application.DoEvents()
            If 条件() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function
End Module
