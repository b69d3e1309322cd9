Public Class QueryTests

    Private Shared Function 框(ByVal 控件 As 资料_直查, ByVal ParamArray 号() As Integer) As String()
        Return 号.Select(Function(n) 控件.Controls.Find("TextBox" & n, True)(0).Text).ToArray()
    End Function

    <Fact>
    Public Sub Form1_starts_with_the_placeholder_number_and_no_target()
        Dim 窗 As Form1 = MIVAFEN.My.MyProject.Forms.Form1
        窗.Show()
        Assert.Equal("123456789", 窗.资料_直查1.QQ录入.Text)
        Assert.Equal("目标：无", 窗.资料_直查1.Label1.Text)
        窗.Close()
    End Sub

    <Fact>
    Public Sub S_查询_fills_every_tab_of_an_open_account()
        StandIn.启动()
        Dim 控件 As New 资料_直查
        Assert.Equal(0L, 控件.S_查询(10001))
        With 控件
            Assert.Equal({"该空间允许访问", "小明", "男", "25", "1983-05-01", "深圳", "广东", "小明的天空", "热爱生活", "未婚", "巨蟹座", "A血型"}, 框(控件, 54, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12))
            Assert.Equal({"12345", "67", "18", "17", "16", "15", "10001"}, 框(控件, 13, 14, 15, 16, 17, 18, 19))
            Assert.Equal("月亮代表我的心,邓丽君,http://music.qq.com/song/1.mp3|童话,光良,http://music.qq.com/song/2.mp3", 行(.ListView1))
            Assert.Equal("后来,刘若英,http://music.qq.com/song/3.mp3|晴天,周杰伦,http://music.qq.com/song/4.mp3", 行(.ListView2))
            Assert.Equal("20001,小红|20002,小刚", 行(.ListView3))
            Assert.Equal("30001,阿强|30002,阿珍", 行(.ListView4))
            Assert.Equal("40001,""鲜花""|40002,""蛋糕""", 行(.ListView5))
            Assert.Equal("""1244777631"",""3"",""个人日记"",""厂庆""|""1244777632"",""5"",""旅游"",""西湖游记""", 行(.ListView6))
            Assert.Equal("50001,老王," & CDate("2008-05-01 12:00:00").ToString & ",你好啊|50002,老李," & CDate("2008-06-02 13:30:00").ToString & ",生日快乐", 行(.ListView7))
            Assert.Equal({"号码 (2)", "歌名 (2)", "歌名 (2)", "日志ID (2)"}, {.ListView3.Columns(0).Text, .ListView1.Columns(0).Text, .ListView2.Columns(0).Text, .ListView6.Columns(0).Text})
            Assert.Equal({"已开通", "论坛小明", "1", "26", "双子座", "广东", "感情稳定", "工程师", "2003-07-01", "2008-08-08", "天天向上'", "喜欢打游戏"}, 框(控件, 52, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30))
            Assert.Equal({"1200", "340", "7", "11", "12", "13", "14", "15", "16", "17", "18", "19"}, 框(控件, 32, 39, 43, 33, 38, 42, 34, 37, 41, 35, 36, 40))
            Assert.Equal({"Q吧小明", "男", "5月1日", "深圳", "880", "66", "7"}, 框(控件, 31, 44, 45, 47, 49, 50, 51))
            Assert.Equal({"已开通", "拍拍小明", "广东深圳", "2008-09-09", "小明杂货铺", "2006-01-01", "42"}, 框(控件, 64, 55, 56, 59, 58, 61, 62))
            Assert.Equal({"301", "302", "303", "304", "99.1%", "401", "402", "403", "404", "98.2%"}, 框(控件, 79, 87, 81, 92, 63, 65, 69, 73, 91, 90))
            Assert.Equal({"101", "102", "103", "104", "105", "106", "107", "108", "109"}, 框(控件, 84, 86, 88, 85, 83, 82, 80, 78, 77))
            Assert.Equal({"201", "202", "203", "204", "205", "206", "207", "208", "209"}, 框(控件, 66, 67, 68, 70, 71, 72, 74, 75, 76))
            Assert.Equal({"视频小明", "深圳", "555", "爱看视频", "1", "2", "3"}, 框(控件, 93, 98, 94, 99, 95, 96, 97))
            Assert.Equal({"已开通", "滔滔小明", "2", "话痨", "男", "1983-05-01", "广东深圳", "爱说话", "99"}, 框(控件, 107, 48, 100, 101, 102, 103, 104, 105, 106))
        End With
    End Sub

    <Fact>
    Public Sub S_查询_shows_the_restricted_and_none_states()
        StandIn.启动()
        Dim 控件 As New 资料_直查
        控件.S_查询(10001)
        Assert.Equal(0L, 控件.S_查询(10002))
        Assert.Equal({"该空间已加密", "", "8", "无此用户资料", "", "未开通", "未开通"}, 框(控件, 54, 2, 13, 52, 20, 64, 107))
        Assert.Equal({"访问受限", "访问受限", "", "访问受限", "访问受限"}, {行(控件.ListView3), 行(控件.ListView4), 行(控件.ListView5), 行(控件.ListView6), 行(控件.ListView7)})
        ' A number the services do not know: the space sections are skipped, and the lookup runs to its last section.
        Assert.Equal(0L, 控件.S_查询(99999))
        Assert.Equal({"该空间未开通", "无此用户资料", "未开通", "未开通", ""}, 框(控件, 54, 52, 64, 107, 49))
        Assert.Equal("目标：""99999""  正在查询→滔滔", 控件.Label1.Text)
        ' A forum profile without the star, city and feeling calls: those boxes stay empty, and the lookup goes on.
        Assert.Equal(0L, 控件.S_查询(10003))
        Assert.Equal({"已开通", "论坛小红", "", "", ""}, 框(控件, 52, 20, 23, 24, 25))
        Assert.Equal("目标：""10003""  正在查询→滔滔", 控件.Label1.Text)
    End Sub

    <Fact>
    Public Sub S_查询_of_number_0_returns_1_and_keeps_the_target()
        Dim 控件 As New 资料_直查
        控件.Label1.Text = "目标：无"
        Assert.Equal(1L, 控件.S_查询(0))
        Assert.Equal("目标：无", 控件.Label1.Text)
    End Sub

    <Fact>
    Public Sub 清空_empties_the_boxes_lists_and_target()
        StandIn.启动()
        Dim 窗 As New Form1
        窗.Show()
        Dim 控件 As 资料_直查 = 窗.资料_直查1
        控件.QQ录入.Text = "10001"
        控件.S_查询(10001)
        控件.Button5.PerformClick()
        Assert.Equal("10001", 控件.QQ录入.Text)
        Assert.Equal("目标：无", 控件.Label1.Text)
        Assert.All(框(控件, 2, 13, 20, 31, 55, 84, 93, 107), Sub(t) Assert.Equal("", t))
        Assert.All({控件.ListView1, 控件.ListView2, 控件.ListView3, 控件.ListView4, 控件.ListView5, 控件.ListView6, 控件.ListView7}, Sub(l) Assert.Equal(0, l.Items.Count + l.Columns.Count))
        窗.Close()
    End Sub

    <Fact>
    Public Sub 网站_buttons_open_the_page_through_the_desktop_opener()
        ' xdg-open hands the address to the command in BROWSER; this one records it.
        Dim 目录 As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(目录)
        Dim 脚本 As String = IO.Path.Combine(目录, "browser.sh")
        Dim 记录 As String = IO.Path.Combine(目录, "opened.txt")
        IO.File.WriteAllText(脚本, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & 记录 & "'" & vbLf)
        Process.Start("chmod", "+x '" & 脚本 & "'").WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", 脚本)
        Try
            Dim 窗 As New Form1
            窗.Show()
            窗.资料_直查1.QQ录入.Text = "10001"
            窗.资料_直查1.Button8.PerformClick()
            窗.资料_直查1.Button2.PerformClick()
            Dim 地址s() As String = {"http://shop1.paipai.com/10001/profile.shtml", "http://user.qzone.qq.com/10001"}
            Dim 期限 As Date = Now.AddSeconds(10)
            Dim 所记 As String = ""
            Do Until 地址s.All(AddressOf 所记.Contains) OrElse Now > 期限
                Threading.Thread.Sleep(100)
                If IO.File.Exists(记录) Then 所记 = IO.File.ReadAllText(记录)
            Loop
            Assert.All(地址s, Sub(a) Assert.Contains(a, 所记))
            Assert.False(窗.IsDisposed)
            窗.Close()
        Finally
            Environment.SetEnvironmentVariable("BROWSER", Nothing)
        End Try
    End Sub

End Class
