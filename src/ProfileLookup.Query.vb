Imports MIVAFEN.WELVOTIA.模块.网络

Partial Public Class 资料_直查
    Inherits UserControl

    '-------------------------------------------------------查询目标每窗口的资料
    Public Function S_查询(ByVal QQ As Int64) As Int64
        ' Any exception in any section jumps straight to the Catch below, so every section after
        ' the failing one is skipped. Controls filled before the failure keep their new values.
        Try
            '-----------------------------------------------控件初始化
            Call 初始化控件(Me)
            '-----------------------------------------------判断文本框1是否为空
            If QQ = 0 Then
                ' A zero number returns 1. Every other path, including a caught exception, reaches
                ' End Function without a Return and so returns 0.
                Return 1
            Else
                ' Every address and label below is built from this field, not from the parameter.
                QQ号码 = QQ
            End If
            '------------------------------------------------判断文本框1是否为空 结束
            '页面载入（这里是查询过程）
            '--------------载入不给予访问权限的页面（没有加载速度）
            If True Then
                Me.Label1.Text = "目标：" & QQ号码
            End If
            '---------------------------------------------------------------------------------QQ秀
            If True Then
                ' Each section sets the label just before its request. When an exception occurs,
                ' the message box shows while the label still names the section that failed.
                Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ秀"
                ' Navigate returns immediately. The browser loads on its own while the sections
                ' below go on with their synchronous requests.
                Me.WebBrowser1.Navigate(String.Format("http://im.qq.com/client/info/hummer_client_info_v2.html?frienduin={0}", QQ号码))
            End If
            '---------------------------------------------------------------------------------qq宠物信息
            If True Then
                Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ宠物资料"
                Me.WebBrowser3.Navigate(String.Format("http://im.qq.com/client/info/qq_pet_info.html?&frienduin={0}", QQ号码))
            End If

            '---------------------------------------------------------------------------------qq游戏资料
            If True Then
                Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ游戏资料_QQ版"
                Me.WebBrowser8.Navigate(String.Format("http://ied-gameinfo.qq.com/n_other.htm?frienduin={0}", QQ号码))
            End If
            '-------------------------------------------------------------------------------在线状态
            If True Then
                Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→在线状态"
                Me.WebBrowser4.Navigate(String.Format("http://wpa.paipai.com/pa?p=1:{0}:16", QQ号码))
            End If
            '-------------------------------------------------------------------------------qq空间
            Dim 空间状态 As Int64 = 0    '访问状态
            If True Then
                '-------------------------------------------------------------------------------qq空间是否允许访问
                Dim 网页代码 As String = _
获取网页代码(String.Format("http://user.qzone.qq.com/{0}", QQ号码))
                ' InStrRev returns a position, and any nonzero position counts as True. The checks
                ' are tried in order and the first match wins.
                If InStrRev(网页代码, String.Format("http://{0}.qzone.qq.com", QQ号码)) Then
                    Me.TextBox54.Text = "该空间允许访问"
                    空间状态 = 0
                ElseIf InStrRev(网页代码, "QQ空间--访问受限") Then
                    ' The state codes used below are 0 open, 1 not opened, 2 category only, 3
                    ' chosen people only, 4 question required and 99 restricted for an unknown
                    ' reason.
                    If InStrRev(网页代码, "抱歉，该用户的空间尚未开通，您可以邀请她\他开通") Then
                        Me.TextBox54.Text = "该空间未开通"
                        空间状态 = 1
                    ElseIf InStrRev(网页代码, "抱歉，该空间仅对主人指定类别的人开放，请先登录。") Then
                        Me.TextBox54.Text = "该空间只允许指定类别的人查看"
                        空间状态 = 2
                    ElseIf InStrRev(网页代码, "抱歉，该空间仅对主人指定类别的人（QQ好友或关注友人）开放。") Then
                        Me.TextBox54.Text = "该空间只允许指定类别的人查看"
                        空间状态 = 2
                    ElseIf InStrRev(网页代码, "抱歉，该空间仅对主人指定的人开放。") Then
                        Me.TextBox54.Text = "该空间只允许指定人查看"
                        空间状态 = 3
                    ElseIf InStrRev(网页代码, "请回答主人问题") Then
                        Me.TextBox54.Text = "该空间已加密"
                        空间状态 = 4
                    Else
                        Me.TextBox54.Text = "访问受限-原因未知"
                        空间状态 = 99
                    End If
                Else
                    If InStrRev(网页代码, "top.location.href='http://cnc.imgcache.qq.com/qzone/client/need_question.html?uin=") Then
                        Me.TextBox54.Text = "该空间已加密"
                        空间状态 = 4
                    Else
                        ' This branch leaves the state at 0, so an unrecognised page is handled
                        ' like an open space.
                        Me.TextBox54.Text = "未知状态"
                    End If
                End If
                '---------------------------------------------------------------------------------空间头像
            End If
            ' Only state 1 skips the space sections. Restricted states 2, 3, 4 and 99 still run
            ' them, and each feed reports its own restriction.
            If 空间状态 = 1 Then
                ' Loading a blank page clears the avatar left from an earlier lookup.
                Me.WebBrowser2.Navigate("about:blank")
            Else

                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间头像"
                    Me.WebBrowser2.Navigate(String.Format("http://qlogo4.store.qq.com/qzonelogo/{0}/1/0", QQ号码))
                End If
                '-------------------------------------------------------------------------------空间背景音乐
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间背景音乐"
                    With Me.ListView1
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("歌名", 200)
                        .Columns.Add("歌手", 200)
                        .Columns.Add("地址", 500)
                        Dim url As String = String.Format("http://qzone-music.qq.com/fcg-bin/cgi_playlist_xml.fcg?uin={0}", QQ号码)
                        Dim doc As New System.Xml.XmlDocument
                        ' Load fetches and parses the feed synchronously. Malformed XML or a
                        ' network error throws and ends the whole lookup.
                        doc.Load(url)
                        Dim 歌名s As Xml.XmlNodeList = doc.GetElementsByTagName("xsong_name")
                        Dim 地址s As Xml.XmlNodeList = doc.GetElementsByTagName("xsong_url")
                        Dim 歌手s As Xml.XmlNodeList = doc.GetElementsByTagName("xsinger_name")
                        ' The three tag lists are paired by position and the loop counts only song
                        ' names. An index past the end of the singer or address list yields
                        ' Nothing, and reading its text throws.
                        For i As Integer = 0 To 歌名s.Count - 1
                            Dim itm As ListViewItem = .Items.Add(修正CDATA(歌名s(i).InnerText))
                            itm.SubItems.Add(修正CDATA(歌手s(i).InnerText))
                            itm.SubItems.Add(修正CDATA(地址s(i).InnerText))
                        Next
                        ' The columns are rebuilt above on every call, so the count is never
                        ' appended twice. With 12 songs the header reads "歌名 (12)".
                        .Columns(0).Text = "歌名 (" & .Items.Count & ")"
                    End With
                End If
                '------------------------------------------------------------------------------------------------qq空间背景音乐收藏
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间音乐收藏"
                    ' A single request asks for entries 1 through 10000.
                    Dim url As String = String.Format("http://qzone-music.qq.com/fcg-bin/fcgi_agent_zhenghe.fcg?UIN={0}&TYPE=16&PAGE_START=1&PAGE_END=10000&SELECT_FLAG=1", QQ号码)
                    With Me.ListView2
                        Dim doc As New System.Xml.XmlDocument
                        ' Unlike the list above, this feed is loaded before the list is cleared.
                        ' If the load fails, the previous lookup's rows stay visible.
                        doc.Load(url)
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("歌名", 200)
                        .Columns.Add("歌手", 200)
                        .Columns.Add("地址", 500)
                        Dim 歌名s As Xml.XmlNodeList = doc.GetElementsByTagName("xsong_name")
                        Dim 地址s As Xml.XmlNodeList = doc.GetElementsByTagName("xsong_url")
                        Dim 歌手s As Xml.XmlNodeList = doc.GetElementsByTagName("xsinger_name")
                        For i As Integer = 0 To 歌名s.Count - 1
                            Dim itm As ListViewItem = .Items.Add(修正CDATA(歌名s(i).InnerText))
                            itm.SubItems.Add(修正CDATA(歌手s(i).InnerText))
                            itm.SubItems.Add(修正CDATA(地址s(i).InnerText))
                        Next
                        .Columns(0).Text = "歌名 (" & .Items.Count & ")"
                    End With
                End If
                '----------------------------------------------------------------------------------qq空间个人信息
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间个人信息"
                    Dim url As String = String.Format("http://users.qzone.qq.com/fcg-bin/cgi_access_self.fcg?type=3&uin={0}", QQ号码)
                    Dim doc As New System.Xml.XmlDocument()
                    doc.Load(url)
                    ' When the reply contains "no right", none of the profile boxes are written.
                    If doc.InnerXml.Contains("no right") Then
                    Else
                        Me.TextBox2.Text = 修正CDATA(doc.GetElementsByTagName("nickname")(0).InnerText)
                        ' Val turns non-numeric text into 0. Only the value 1 shows 男, and
                        ' anything else, including an empty field, shows 女.
                        Me.TextBox3.Text = IIf(Val(修正CDATA(doc.GetElementsByTagName("sex")(0).InnerText)) = 1, "男", "女")

                        Me.TextBox4.Text = 修正CDATA(doc.GetElementsByTagName("age")(0).InnerText)
                        Me.TextBox5.Text = 修正CDATA(doc.GetElementsByTagName("birthday")(0).InnerText)
                        Me.TextBox6.Text = 修正CDATA(doc.GetElementsByTagName("city")(0).InnerText)
                        Me.TextBox7.Text = 修正CDATA(doc.GetElementsByTagName("province")(0).InnerText)
                        Me.TextBox8.Text = 修正CDATA(doc.GetElementsByTagName("spacename")(0).InnerText)
                        Me.TextBox9.Text = 修正CDATA(doc.GetElementsByTagName("desc")(0).InnerText)
                        ' An empty or non-numeric field, or a number that has no member, leaves the
                        ' box empty.
                        Me.TextBox10.Text = 枚举名(GetType(枚举.空间婚否), 修正CDATA(doc.GetElementsByTagName("marriage")(0).InnerText))
                        Me.TextBox11.Text = 枚举名(GetType(枚举.空间星座), 修正CDATA(doc.GetElementsByTagName("astro")(0).InnerText))
                        Me.TextBox12.Text = 枚举名(GetType(枚举.空间血型), 修正CDATA(doc.GetElementsByTagName("bloodtype")(0).InnerText))
                    End If
                End If
                '---------------------------------------------------------------------------qq空间访问次数查询
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间访问次数查询"
                    Dim 网页代码 As String = 获取网页代码(String.Format("http://g.qzone.qq.com/fcg-bin/cgi_emotion_list.fcg?uin={0}", QQ号码))
                    If InStrRev(网页代码, "") = 0 Then
                    Else
                        Dim doc() As String
                        Dim temp As String = 获取指定段中的字符串(网页代码, "{", "}", True)
                        doc = temp.Split(",")
                        For i As Integer = 0 To (doc.Length - 1)
                            ' This keeps the text after the first colon, so "vip:1" becomes "1". A
                            ' piece with no colon throws.
                            doc(i) = doc(i).Split(":")(1)
                        Next
                        '  0:vuvkey,1:pvuv_data}pvuv_da,2:man,3:child,4:gm,5:army,6:vip,7:green,8:higreen,9:used_page,10:uin
                        Me.TextBox13.Text = doc(1)
                        Me.TextBox14.Text = doc(2)
                        Me.TextBox15.Text = doc(8)
                        Me.TextBox16.Text = doc(7)
                        Me.TextBox17.Text = doc(6)
                        Me.TextBox18.Text = doc(5)
                        Me.TextBox19.Text = doc(10)
                    End If
                    '----------------------------------------------------------------------------最近访客
                End If
                '---------------------------------------------------------------------------
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间最近访客"
                    Dim url As String = String.Format("http://users.qzone.qq.com/fcg-bin/cgi_access_self.fcg?type=4&uin={0}", QQ号码)
                    With Me.ListView3
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("号码", 70)
                        .Columns.Add("昵称", 100)
                        Dim doc As New System.Xml.XmlDocument()
                        doc.Load(url)
                        If doc.InnerXml.Contains("no right") Then
                            .Items.Add("访问受限")
                        Else
                            Dim 号码s As Xml.XmlNodeList = doc.GetElementsByTagName("uin")
                            Dim 昵称s As Xml.XmlNodeList = doc.GetElementsByTagName("spacename")
                            For i As Integer = 0 To 昵称s.Count - 1
                                Dim itm As ListViewItem = .Items.Add(修正CDATA(号码s(i).InnerText))
                                itm.SubItems.Add(修正CDATA(昵称s(i).InnerText))
                            Next
                        End If
                        ' The header was just re-added as "号码", so this produces "号码 (n)" and not
                        ' a growing suffix.
                        .Columns(0).Text = .Columns(0).Text & " (" & .Items.Count & ")"
                    End With
                End If
                '------------------------------------------------------------------------------------
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间最后的访客还到过"
                    Dim url As String = String.Format("http://users.qzone.qq.com/fcg-bin/cgi_visitor_related.fcg?uin={0}", QQ号码)
                    With Me.ListView4
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("号码", 70)
                        .Columns.Add("昵称", 100)

                        Dim doc As New System.Xml.XmlDocument()
                        doc.Load(url)
                        Dim ss As String = doc.InnerXml
                        ' This compares against the whole serialized document, declaration
                        ' included. Only a reply with an empty caller element counts as
                        ' restricted.
                        If ss.Contains("<?xml version=""1.0"" encoding=""gb2312""?><rss><caller></caller></rss>") Then
                            .Items.Add("访问受限")
                        Else
                            Dim 号码s As Xml.XmlNodeList = doc.GetElementsByTagName("entry")
                            Dim 昵称s As Xml.XmlNodeList = doc.GetElementsByTagName("name")
                            For i As Integer = 0 To 昵称s.Count - 1
                                ' The number comes from the qq attribute of each entry element.
                                ' Entries and name elements are paired by index, and the loop
                                ' counts names.
                                Dim itm As ListViewItem = .Items.Add(号码s(i).Attributes.GetNamedItem("qq").InnerText)
                                itm.SubItems.Add(修正CDATA(昵称s(i).InnerText))
                            Next
                            ' This is inside the Else branch, so a restricted reply leaves the
                            ' header without a count.
                            .Columns(0).Text = "号码 (" & .Items.Count & ")"
                        End If
                    End With
                End If
                '-------------------------------------------------------------------------------------qq空间礼物
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间礼物"
                    Dim url As String = String.Format("http://drift.qzone.qq.com/cgi-bin/getgiftlist?uin={0}&page=1&type=1 ", QQ号码)
                    Dim msg1 As String
                    With Me.ListView5
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("号码", 70)
                        .Columns.Add("礼物名称", 100)
                        .Columns.Add("昵称", 100)
                        Dim recvceTxt As String = 获取网页代码(url)
                        ' Replies of 57 characters or fewer are left unparsed and add no rows.
                        If Len(recvceTxt) <= 57 Then
                        Else
                            '赠送人，礼物时间，礼物类型，
                            '礼物名称，珍藏，x列表1，x列表
                            '名称，上限，热度，价格，x历史
                            msg1 = 获取指定段中的字符串(recvceTxt, """items"":[{", "});", True)
                            ' Splitting on "{" yields one piece per gift. Within a piece, fields
                            ' are picked by comma position, and each value is the text after the
                            ' first colon. Quotes are kept, so "\"name\":\"x\"" shows as "x" with
                            ' its quotes. A comma or colon inside a value shifts every later
                            ' field.
                            Dim strsList() As String = msg1.Split("{")
                            For t1 As Integer = 0 To strsList.Length - 1
                                Dim itm As ListViewItem = .Items.Add(strsList(t1).Split(",")(3).Split(":")(1))
                                itm.SubItems.Add(strsList(t1).Split(",")(7).Split(":")(1))
                            Next
                        End If
                        .Columns(0).Text = .Columns(0).Text & " (" & .Items.Count & ")"
                    End With
                End If
                '----------------------------------------------------------------------------------空间日志
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间日志列表"
                    Dim url As String
                    With Me.ListView6
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("日志ID", 90)
                        .Columns.Add("回帖", 50)
                        .Columns.Add("类别", 100)
                        .Columns.Add("标题", 200)
                        ' A single request asks for up to 1000 titles.
                        url = String.Format("http://b.qzone.qq.com/cgi-bin/blognew/blog_get_titlelist?uin={0}&vuin=0&property=GoRE&category=&numperpage={1}&sorttype=0&arch=0&pos=0&direct=1&r=0.8082843897968415", QQ号码, 1000)
                        Dim s1 As String = 获取网页代码(url)
                        If s1.Contains("您无权访问") Then
                            .Items.Add("访问受限")
                        Else
                            Dim recvceTxt As String = 获取指定段中的字符串(s1, """titlelist"":[{", "}}", True)
                            ' When the extracted text contains "错误：字符串_前", no rows are added.
                            If recvceTxt.Contains("错误：字符串_前") Then
                            Else
                                '4:{"id":"1244777631","commentNum":"0","postTime":"1956176944",
                                '5:"updateTime":"1956176944","property":"0","title":"厂庆","top":"0",
                                '6:"recommend":"0","category":"0","categoryName":""},
                                Dim strsList() As String = recvceTxt.Split("{")
                                For t1 As Integer = 0 To strsList.Length - 1
                                    ' Fields 0, 3, 6 and 7 are taken by comma position and keep
                                    ' their quotes. A title that contains a comma moves the later
                                    ' fields.
                                    Dim itm As ListViewItem = .Items.Add(strsList(t1).Split(",")(0).Split(":")(1))
                                    itm.SubItems.Add(strsList(t1).Split(",")(3).Split(":")(1))
                                    itm.SubItems.Add(strsList(t1).Split(",")(6).Split(":")(1))
                                    itm.SubItems.Add(strsList(t1).Split(",")(7).Split(":")(1))
                                Next
                            End If
                            ' The count is added only when access was not refused.
                            .Columns(0).Text = .Columns(0).Text & " (" & .Items.Count & ")"
                        End If
                    End With
                End If
                '------------------------------------------------------------------------------------留言板
                If True Then
                    Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ空间留言板"
                    With Me.ListView7
                        .Columns.Clear()
                        .Items.Clear()
                        .View = View.Details
                        .Columns.Add("QQ", 90)
                        .Columns.Add("昵称", 50)

                        .Columns.Add("时间", 100)
                        .Columns.Add("内容", 200)
                        Dim Url1 As String
                        Url1 = String.Format("http://m.qzone.qq.com/cgi-bin/new/msgb_page.cgi?uin={0}&archive=0&start=1&num={1}", QQ号码, 1000)
                        Dim doc As New System.Xml.XmlDocument()
                        doc.Load(Url1)
                        Dim ss As String = doc.InnerXml
                        If ss.Contains("您无权访问") Then
                            .Items.Add("访问受限")
                        Else
                            Dim 昵称s As Xml.XmlNodeList = doc.GetElementsByTagName("author")
                            Dim 条目s As Xml.XmlNodeList = doc.GetElementsByTagName("item")
                            Dim qq内容s As Xml.XmlNodeList = doc.GetElementsByTagName("title")
                            Dim 时间s As Xml.XmlNodeList = doc.GetElementsByTagName("pubDate")
                            ' The loop runs over item elements. Each item also indexes the author
                            ' and pubDate lists at the same position.
                            For t1 As Integer = 0 To 条目s.Count - 1
                                Dim itm As ListViewItem = .Items.Add(条目s(t1).Attributes.GetNamedItem("uin").InnerText)
                                itm.SubItems.Add(修正CDATA(昵称s(t1).InnerText))
                                ' CDate parses with the current culture and throws on an
                                ' unreadable date. Adding 8 hours turns a 04:00 value into 12:00.
                                Dim rtime As Date = CDate(修正CDATA(时间s(t1).InnerText))
                                rtime = rtime.AddHours(8)
                                itm.SubItems.Add(rtime.ToString)
                                ' Titles are read one position ahead of items, so the first title
                                ' element in the document is never shown.
                                itm.SubItems.Add(修正CDATA(qq内容s(t1 + 1).InnerText))
                            Next
                        End If
                        ' This header replaces the "QQ" text set above with "号码 (n)".
                        .Columns(0).Text = "号码 (" & .Items.Count & ")"
                    End With
                End If
            End If
            '--------------------------------------------------------------------------------------------论坛资料
            If True Then
                Me.Label1.Text = "目标：""" & QQ号码 & """  正在查询→QQ论坛用户资料"
                Dim 论坛资料url As String = String.Format("http://gamebbs.qq.com/cgi-bin/bbs/friend/user_info_show?ln={0}", QQ号码)
                Dim 网页代码 As String = 获取网页代码(论坛资料url)
                If 网页代码.Contains("对不起,无此用户资料") Then
                    Me.TextBox52.Text = "无此用户资料"
                    ' Blank pages clear the avatar and level image left from an earlier lookup.
                    Me.WebBrowser5.Navigate("about:blank") '以下清空图片
                    Me.WebBrowser6.Navigate("about:blank")
                Else
                    Dim 等级 As String
                    Me.TextBox52.Text = "已开通"
                    ' The personal avatar is used only when its exact address appears in the page.
                    ' Otherwise the default picture is shown.
                    If 网页代码.Contains(String.Format("http://bbsphoto.qq.com/upload_photo/1161/40/0{0}.gif", QQ号码)) Then '论坛头像
                        Me.WebBrowser5.Navigate(String.Format("http://bbsphoto.qq.com/upload_photo/1161/40/0{0}.gif", QQ号码))
                    Else
                        Me.WebBrowser5.Navigate("http://bbsphoto.qq.com/upload_photo/0.jpg")
                    End If
                    等级 = 获取指定段中的字符串(网页代码, "htm"" target=""_blank"" ><img src=""/images/level/m", ".gif"" border=""0""></a></td>", True)
                    ' Val reads leading digits. Text that is not a number gives 0, which loads
                    ' m0.gif.
                    Me.WebBrowser6.Navigate(String.Format("http://gamebbs.qq.com/images/level/m{0}.gif", Val(等级))) '论坛等级
                    Me.TextBox20.Text = 读取网内(网页代码, "> <font color=""#FF0000""><b>", "</b></font>", 1, 0, True)    '昵称
                    Me.TextBox21.Text = 读取网内(网页代码, "性　　别：</td>", "</td>", 44, 0, True)    '性别   1是男，2女
                    Me.TextBox22.Text = 读取网内(网页代码, "年　　龄：</td>", "</td>", 33, 0, True)     '年龄
                    ' Text that is not a number, such as the error text when the page lacks the
                    ' script call, leaves the box empty. So does an undefined number.
                    Me.TextBox23.Text = 枚举名(GetType(枚举.论坛星座), 读取网内(网页代码, "GetStar(", ");", 1, 0, True)) '星座
                    Me.TextBox24.Text = 枚举名(GetType(枚举.城市), 读取网内(网页代码, "GetCityName(", ");", 1, 0, True))          '城市
                    Me.TextBox25.Text = 枚举名(GetType(枚举.感情), 读取网内(网页代码, "GetFeelingStatus(", ");", 1, 0, True))          '感情
                    Me.TextBox26.Text = 读取网内(网页代码, "职　　业：</td>", "</td>", 44, 0, True)        '职业
                    Me.TextBox27.Text = 读取网内(网页代码, "论坛生日：", "</td>", 1, 0, True)         '论坛生日
                    Me.TextBox28.Text = 读取网内(网页代码, "上次登陆：", "</td>", 1, 0, True)         '上次登陆
                    Me.TextBox32.Text = 读取网内(网页代码, "经 验 值：</td>", "</td>", 17, 0, True)          '经验值
                    Me.TextBox39.Text = 读取网内(网页代码, "资 历 值：</td>", "</td>", 17, 0, True)          '资历值
                    Me.TextBox43.Text = 读取网内(网页代码, "个人文集：</td>", "                    </font></td>", 27, 0, True)          '个人文集
                    Me.TextBox33.Text = 读取网内(网页代码, "推 荐 数：</td>", "</td>", 6, 0, True)          '推荐数
                    Me.TextBox38.Text = 读取网内(网页代码, "精 华 数：</td>", "</td>", 6, 0, True)          '精华数
                    Me.TextBox42.Text = 读取网内(网页代码, "被回复数：</td>", "</td>", 6, 0, True)          '被回复数
                    Me.TextBox34.Text = 读取网内(网页代码, "发表原帖：</td>", "</td>", 6, 0, True)          '发表原帖
                    Me.TextBox37.Text = 读取网内(网页代码, "发表回帖：</td>", "</td>", 6, 0, True)          '发表回帖
                    Me.TextBox41.Text = 读取网内(网页代码, "收 藏 数：</td>", "</td>", 6, 0, True)          '收藏数
                    Me.TextBox35.Text = 读取网内(网页代码, "被删原帖：</td>", "</td>", 6, 0, True)          '被删原帖
                    Me.TextBox36.Text = 读取网内(网页代码, "被删回帖：</td>", "</td>", 6, 0, True)          '被删回帖
                    Me.TextBox40.Text = 读取网内(网页代码, "被收藏数：</td>", "</td>", 6, 0, True)          '被收藏数
                    Me.TextBox29.Text = 读取网内(网页代码, "){document.write('", ");}</script></td>", 1, 0, True)         '最后访问
                    Me.TextBox30.Text = 读取网内(网页代码, "<td width=""559"" class=""rbgs"">" & _
    " <table width=""100%"" border=""0"" cellspacing=""5"">", "                      </td>", 41, 0, True)         '自我描述
                End If
            End If

            '------------------------------------------------------------------------------------------------------------
            '-----------------------------------------------------Q吧资料
            If True Then

                Me.Label1.Text = String.Format("目标：""{0}""  正在查询→Q吧用户资料", QQ号码)
                '-------------------------------------------------------------页面载入
                If True Then
                    Dim Q吧资料url As String = String.Format("http://user.qbar.qq.com/{0}", QQ号码)
                    ' This page is decoded as UTF-8.
                    Dim 网页代码 As String = 获取网页代码(Q吧资料url, System.Text.Encoding.UTF8)
                    Me.TextBox31.Text = 读取网内(网页代码, "<h3><strong>", "<span>(", 1, 0, True)         '昵称
                    Me.TextBox44.Text = 读取网内(网页代码, "<dl><dt>性　　别：</dt><dd>", "</dd>", 1, 0, True)         '性别
                    Me.TextBox45.Text = 读取网内(网页代码, "<dt>生　　日：</dt><dd>", "</dd>", 1, 0, True)         '生日
                    Me.TextBox47.Text = 读取网内(网页代码, "<dt>城　　市：</dt><dd>", "</dd>", 1, 0, True)         '城市
                    Me.TextBox46.Text = "暂不支持查询"

                End If

                '------------------------------------------------------------------------空间信息
                If True Then
                    Dim 页面 As String = 获取网页代码(String.Format("http://mng.qbar.qq.com/cgi-bin/cafe_ustat_cgi_view.cgi?uin={0}", QQ号码))
                    ' Indices 1, 3 and 4 are read after splitting on commas. A reply with fewer
                    ' than five pieces, such as one without statistics, leaves the three boxes empty.
                    Dim 文章数() As String = 获取指定段中的字符串(页面, ":[{", "}]}", True).Split(",")
                    If 文章数.Length > 4 Then
                        Me.TextBox49.Text = 文章数(1).Split(":")(1)        '精华数
                        Me.TextBox50.Text = 文章数(3).Split(":")(1)        '发帖数
                        Me.TextBox51.Text = 文章数(4).Split(":")(1)        '回复数
                    End If

                End If


            End If
            '-------------------------------------------------------------------------------------------------------淘宝信息
            If True Then
                Me.Label1.Text = String.Format("目标：""{0}""  正在查询→拍拍", QQ号码)
                ' Both pages are fetched and parsed before the existence check below, so a missing
                ' shop still costs two requests.
                Dim 淘宝页面1 As String = 获取网页代码(String.Format("http://shop1.paipai.com/{0}/credit.shtml", QQ号码))
                Dim 淘宝页面2 As String = 获取网页代码(String.Format("http://shop1.paipai.com/{0}/profile.shtml", QQ号码))
                Dim 买家信用 As String = 读取网内(淘宝页面1, "<div class=""rate-gross"">", "<div class=""rate-help"">", 1, 0, True)
                Dim 好中差 As String = 读取网内(淘宝页面1, "<div class=""rate-gross1"">", "</div>", 1, 0, True)
                Dim 买家美誉度 As String = 读取网内(淘宝页面1, "<div class=""rate-gross2"">", "</div>", 1, 0, True)
                If 淘宝页面1.Contains("您好，该用户已经不存在。") Then
                    Me.TextBox64.Text = "未开通"
                    Me.WebBrowser7.Navigate("about:blank")                        '清空图片
                Else
                    Me.TextBox64.Text = "已开通"
                    ' This message overrides the "已开通" set just above.
                    If 淘宝页面1.Contains("系统提示") Then
                        Me.TextBox64.Text = "网络有问题"
                    Else
                        '-----------------------------------------------------------------------------------------------卖家信用
                        Dim 页面 As String = 买家信用
                        ' The array has 18 slots, 0 to 17. Slots 9 to 17 go to the seller boxes
                        ' and slots 0 to 8 go to the buyer boxes.
                        Dim s(17) As String
                        For i As Integer = 0 To 17
                            ' s(0) is read from the full text. After each read, the text is cut at
                            ' the first character of the last occurrence of the marker, so every
                            ' pass sees one occurrence fewer. When the marker is gone, d is 0 and
                            ' the remaining passes read from an empty string.
                            s(i) = 读取网内(页面, "<td><ahref=""#""tag=""rDate""", "</a></td>", 39, 0, True)
                            Dim d As Int32 = InStrRev(页面, "<td><ahref=""#""tag=""rDate""")
                            页面 = Mid(页面, 1, d)
                        Next
                        If 淘宝页面1.Contains("卖家信用等级") Then
                            Me.TextBox61.Text = 读取网内(淘宝页面2, "开店时间：", "</td>", 1, 0, True)    '开店时间
                            Me.TextBox58.Text = 读取网内(淘宝页面2, "店铺名称：", "</td>", 1, 0, True)    '店铺名称
                            Me.TextBox62.Text = 读取网内(淘宝页面2, "商品数量：", "</td>", 1, 0, True)    '商品数量

                            Me.TextBox84.Text = s(17)
                            Me.TextBox86.Text = s(16)
                            Me.TextBox88.Text = s(15)
                            Me.TextBox85.Text = s(14)
                            Me.TextBox83.Text = s(13)
                            Me.TextBox82.Text = s(12)
                            Me.TextBox80.Text = s(11)
                            Me.TextBox78.Text = s(10)
                            Me.TextBox77.Text = s(9)
                            Me.TextBox79.Text = 读取网内(好中差, "<tdclass=""goodtd"">好评</td>", "</td>", 21, 0, True)    '好评
                            Me.TextBox87.Text = 读取网内(好中差, "<tdclass=""normaltd"">中评</td>", "</td>", 23, 0, True)    '中评
                            Me.TextBox81.Text = 读取网内(好中差, "<tdclass=""badtd"">差评</td>", "</td>", 20, 0, True)    '差评

                            Me.TextBox92.Text = 读取网内(好中差, ">(", ")<", 1, 0, True)     '好评率

                            Me.TextBox63.Text = 读取网内(好中差, "<span>", "</span>", 1, 0, True)     '信用的累计
                            Me.TextBox60.Text = "暂不支持查询"
                        Else
                            Me.TextBox92.Text = "未开通卖家"
                            Me.TextBox61.Text = "未开通卖家"
                            Me.TextBox58.Text = "未开通卖家"
                            Me.TextBox62.Text = "未开通卖家"
                            Me.TextBox63.Text = "未开通卖家"
                            Me.TextBox60.Text = "未开通卖家"
                        End If

                        '-----------------------------------------------------------------------------------------------买家信用
                        If 淘宝页面1.Contains("买家信用等级") Then
                            ' When the profile page is this rules page, the nickname and last
                            ' login are read from the credit page instead.
                            If 淘宝页面2.Contains("<title>拍拍网-蓝拍规则说明</title>") Then
                                Me.TextBox55.Text = 读取网内(淘宝页面1, ">买家昵称：</span><strong>", "<span class=", 1, 0, True)    '昵称
                                Me.TextBox59.Text = 读取网内(淘宝页面1, "<li>最近登录：", "</li>", 1, 0, True)
                            Else
                                Me.TextBox55.Text = 读取网内(淘宝页面2, String.Format("""" & " class=""infoBorder""><a href=""http://shop.paipai.com/{0}"" target=_blank>", QQ号码), "</a>", 1, 0, True)    '昵称
                                Me.TextBox59.Text = 读取网内(淘宝页面2, "最近登录：", "</td>", 1, 0, True)
                            End If
                            Me.TextBox56.Text = 读取网内(淘宝页面1, "<li>所 在 地：", "</li>", 1, 0, True)    '所在地
                            Me.TextBox57.Text = "暂不支持查询"

                            Me.TextBox66.Text = s(8)
                            Me.TextBox67.Text = s(7)
                            Me.TextBox68.Text = s(6)
                            Me.TextBox70.Text = s(5)
                            Me.TextBox71.Text = s(4)
                            Me.TextBox72.Text = s(3)
                            Me.TextBox74.Text = s(2)
                            Me.TextBox75.Text = s(1)
                            Me.TextBox76.Text = s(0)

                            Me.TextBox65.Text = 读取网内(买家美誉度, "<tdclass=""goodtd"">好评</td>", "</td>", 24, 0, True)    '好评
                            Me.TextBox69.Text = 读取网内(买家美誉度, "<tdclass=""normaltd"">中评</td>", "</td>", 26, 0, True)    '中评
                            Me.TextBox73.Text = 读取网内(买家美誉度, "<tdclass=""badtd"">差评</td>", "</td>", 23, 0, True)    '差评

                            Me.TextBox91.Text = 读取网内(买家美誉度, ">(", ")<", 1, 0, True)    '好评率
                            Me.TextBox90.Text = 读取网内(买家美誉度, "<span>", "</span>", 1, 0, True)    '信用的累计
                            Me.TextBox89.Text = "暂不支持查询"
                        Else : Me.TextBox91.Text = "未开通买家"
                        End If
                    End If

                End If

            End If

            '---------------------------------------------------------------------------------------------------QQVideo
            If True Then
                Me.Label1.Text = String.Format("目标：""{0}""  正在查询→QQVideo", QQ号码)
                Dim Page_html As String = 获取网页代码(String.Format("http://video.qq.com/v1/user/userinfo?u={0}", QQ号码))
                ' The box shows the address that was requested.
                Me.TextBox1.Text = String.Format("http://video.qq.com/v1/user/userinfo?u={0}", QQ号码)
                Me.TextBox93.Text = 读取网内(Page_html, "<li class=""sname"">播客：", "<span>", 1, 0, True)      '昵称
                Me.TextBox98.Text = 读取网内(Page_html, "<li>来　　自：", "</li>", 1, 0, True)
                Me.TextBox94.Text = 读取网内(Page_html, "<li class=""nums"">积　　分：", "<span class=", 1, 0, True)
                Me.TextBox99.Text = 读取网内(Page_html, "<li class=""qname"">签　　名：", "</li>", 1, 0, True)

                Me.TextBox95.Text = 读取网内(Page_html, "starts.gif"" alt=""""" & " /></span><span>", "</span>", 1, 0, True)
                Me.TextBox96.Text = 读取网内(Page_html, "start2.gif"" alt=""""" & " /></span><span>", "</span>", 1, 0, True)
                Me.TextBox97.Text = 读取网内(Page_html, "start3.gif"" alt=""""" & " /></span><span>", "</span>", 1, 0, True)

            End If

            '---------------------------------------------------------------------------------------------------滔滔
            If True Then
                Me.Label1.Text = String.Format("目标：""{0}""  正在查询→滔滔", QQ号码)
                Dim page_html As String = 获取网页代码(String.Format("http://www.taotao.com/v1/space/{0}", QQ号码), System.Text.Encoding.UTF8)
                If page_html.Contains("该用户还没有注册滔滔") Then
                    Me.TextBox107.Text = "未开通"
                Else
                    Me.TextBox107.Text = "已开通"
                    If page_html.Contains("滔滔-异常错误") Then
                        Me.TextBox107.Text = "滔滔-异常错误"
                    Else
                        ' WebBrowser7 is also used by the shop section above. This section runs
                        ' later, so its picture replaces whatever the shop section set.
                        Me.WebBrowser7.Navigate(读取网内(page_html, "var g_thisPic = """, """;", 1, 0, True))
                        '播客
                        Me.TextBox48.Text = 读取网内(page_html, "var g_thisName = """, """;", 1, 0, True)
                        Me.TextBox100.Text = 读取网内(page_html, "var g_thisUsn = ", ";", 1, 0, True)

                        Dim 封号 As String = 读取网内(page_html, String.Format("<LI>封号：<A class=""ico_new"" href=""http://www.taotao.com/vc1/msgSummary/def?uin={0}"">", QQ号码), "</a></LI>", 1, 0, True)
                        ' When the title prefix is not found, the result is "错误：字符串_前", and that
                        ' is shown as 无封号.
                        Me.TextBox101.Text = IIf(封号 = "错误：字符串_前", "无封号", 封号)
                        Me.TextBox102.Text = 读取网内(page_html, "<LI>性别：", "</LI>", 1, 0, True)
                        Me.TextBox103.Text = 读取网内(page_html, "<LI>生日：", "</LI>", 1, 0, True)
                        Me.TextBox104.Text = 读取网内(page_html, "<LI>来自：", "</LI>", 1, 0, True)
                        Me.TextBox105.Text = 读取网内(page_html, "<pre>自述：", "</pre></LI>", 1, 0, True)
                        Me.TextBox106.Text = 读取网内(page_html, "：<span class=""font_red"">", "</span>", 1, 0, True)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Only the message is shown. The fields filled before the failure remain, and the
            ' function returns 0.
            MessageBox.Show(ex.Message)
        End Try

    End Function

    '--------------------------------------------------------------------------------查询目标每窗口的资料
End Class
