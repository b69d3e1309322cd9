' Stand-in server for the web services that MIVAFEN reads (QQ空间, QQ论坛, Q吧, 拍拍, QQVideo, 滔滔 and
' the online check). It is not those services: it renders each reply from accounts.xml beside it, in
' the shape that the program's readers expect (their markers, offsets and field positions). The
' program reaches it as its HTTP proxy (http_proxy=http://127.0.0.1:PORT), so every request line
' carries the service's full address, and Request.Url gives its host, path and query.
'
'   mono QQServer.exe PORT

Public Module Server

    Private 数据 As XElement
    Private ReadOnly GB As Encoding = Encoding.GetEncoding("GB2312")

    Sub Main(ByVal args() As String)
        启动(CInt(args(0)))
        Console.WriteLine("QQServer: listening on port " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Loads accounts.xml and serves every address of this port on a background thread.
    ''' </summary>
    Public Sub 启动(ByVal 端口 As Integer)
        数据 = XElement.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.xml"))
        Dim 监听 As New HttpListener
        监听.Prefixes.Add("http://*:" & 端口 & "/")
        监听.Start()
        Dim 线程 As New Threading.Thread(Sub()
                                            Do
                                                应答(监听.GetContext())
                                            Loop
                                        End Sub)
        线程.IsBackground = True
        线程.Start()
    End Sub

    Private Sub 应答(ByVal 上下文 As HttpListenerContext)
        Dim 地址 As Uri = 上下文.Request.Url
        Dim 号码 As String = RegularExpressions.Regex.Match(地址.PathAndQuery, "\d{5,}").Value
        Dim 帐号 As XElement = 数据.Elements("account").FirstOrDefault(Function(a) a.@qq = 号码)
        Dim 空间 As XElement = 帐号?.Element("space")
        Dim 开放 As Boolean = 取(空间, "state") = "open"
        Dim 回复 As HttpListenerResponse = 上下文.Response
        Dim 页面 As String = Nothing
        Dim 编码 As Encoding = GB
        Select Case 地址.Host & 地址.AbsolutePath
            Case "wpa.qq.com/pa"
                回复.Redirect("http://wpa.qq.com/images/" & If(取(帐号, "online") = "1", "rtx_online.gif", "rtx_offline.gif"))
            Case "wpa.qq.com/images/rtx_online.gif", "wpa.qq.com/images/rtx_offline.gif"
                ' The online and offline pictures are plain 16 by 16 squares of one colour, lime
                ' green or grey, drawn on each request instead of the services' status icons.
                Using 图 As New Drawing.Bitmap(16, 16), 流 As New IO.MemoryStream
                    Drawing.Graphics.FromImage(图).Clear(If(地址.AbsolutePath.Contains("online"), Drawing.Color.LimeGreen, Drawing.Color.Gray))
                    图.Save(流, Drawing.Imaging.ImageFormat.Gif)
                    回复.ContentType = "image/gif"
                    回复.OutputStream.Write(流.ToArray(), 0, CInt(流.Length))
                End Using
            Case "user.qzone.qq.com/" & 号码
                If 开放 Then
                    页面 = String.Format("<html><head><title>{1}的空间</title></head><body><a href=""http://{0}.qzone.qq.com"">{1}</a></body></html>", 号码, 取(空间, "spacename"))
                ElseIf 取(空间, "state") = "question" Then
                    页面 = "<html><head><title>QQ空间--访问受限</title></head><body>该空间已加密，请回答主人问题：" & 取(空间, "question") & "</body></html>"
                Else
                    页面 = "<html><head><title>QQ空间--访问受限</title></head><body>抱歉，该用户的空间尚未开通，您可以邀请她\他开通</body></html>"
                End If
            Case "qzone-music.qq.com/fcg-bin/cgi_playlist_xml.fcg"
                页面 = 歌曲(空间, "song")
            Case "qzone-music.qq.com/fcg-bin/fcgi_agent_zhenghe.fcg"
                页面 = 歌曲(空间, "favourite")
            Case "users.qzone.qq.com/fcg-bin/cgi_access_self.fcg"
                If Not 开放 Then
                    页面 = XML头 & "<data><error>no right</error></data>"
                ElseIf 上下文.Request.QueryString("type") = "3" Then
                    页面 = XML头 & "<data>" & String.Concat(From 名 In {"nickname", "sex", "age", "birthday", "province", "city", "spacename", "desc", "marriage", "astro", "bloodtype"}
                                                           Select String.Format("<{0}><![CDATA[{1}]]></{0}>", 名, 取(空间, 名))) & "</data>"
                Else
                    页面 = XML头 & "<data>" & String.Concat(From 项 In 空间.Elements("visitor")
                                                           Select String.Format("<visitor><uin>{0}</uin><spacename><![CDATA[{1}]]></spacename></visitor>", 项.@uin, 项.@name)) & "</data>"
                End If
            Case "users.qzone.qq.com/fcg-bin/cgi_visitor_related.fcg"
                页面 = XML头 & "<rss><caller>" & If(Not 开放, "", String.Concat(From 项 In 空间.Elements("related")
                                                                             Select String.Format("<entry qq=""{0}""><name><![CDATA[{1}]]></name></entry>", 项.@qq, 项.@name))) & "</caller></rss>"
            Case "g.qzone.qq.com/fcg-bin/cgi_emotion_list.fcg"
                页面 = String.Format("_Callback({{""vuvkey"":""{0}"",""pvuv_data"":{1},""man"":{2},""child"":0,""gm"":0,""army"":{3},""vip"":{4},""green"":{5},""higreen"":{6},""used_page"":1,""uin"":{0}}});",
                                   号码, 数(空间, "visits"), 数(空间, "today"), 数(空间, "sunshine"), 数(空间, "love"), 数(空间, "rain"), 数(空间, "nutrition"))
            Case "drift.qzone.qq.com/cgi-bin/getgiftlist"
                ' Fields by comma position: 3 the sender's number, 7 the gift's name.
                页面 = If(Not 开放, "_Callback({""code"":-4001,""message"":""no right""});",
                        "_Callback({""code"":0,""items"":[" & String.Join(",", From 项 In 空间.Elements("gift")
                                                                             Select String.Format("{{""time"":1210000000,""type"":1,""id"":{2},""uin"":{0},""collect"":0,""xlist1"":0,""xlist"":0,""name"":""{1}"",""limit"":0,""hot"":0,""price"":0,""xhistory"":0}}", 项.@from, 项.@name, 项.@id)) & "]});")
            Case "b.qzone.qq.com/cgi-bin/blognew/blog_get_titlelist"
                ' Fields by comma position: 0 id, 3 comments, 6 category, 7 title.
                页面 = If(Not 开放, "_Callback({""code"":-4001,""message"":""您无权访问""});",
                        "_Callback({""code"":0,""data"":{""total"":" & 空间.Elements("blog").Count & ",""titlelist"":[" & String.Join(",", From 项 In 空间.Elements("blog")
                                                                                                                     Select String.Format("{{""id"":""{0}"",""property"":""0"",""postTime"":""1210000000"",""commentNum"":""{1}"",""top"":""0"",""recommend"":""0"",""categoryName"":""{2}"",""title"":""{3}"",""updateTime"":""1210000000"",""category"":""0""}}", 项.@id, 项.@comments, 项.@category, 项.@title)) & "]}});")
            Case "m.qzone.qq.com/cgi-bin/new/msgb_page.cgi"
                页面 = XML头 & "<rss version=""2.0""><channel><title>" & If(Not 开放, "您无权访问</title>", 取(空间, "spacename") & "的留言板</title>" & String.Concat(From 项 In 空间.Elements("message")
                                                                                                                                      Select String.Format("<item uin=""{0}""><author><![CDATA[{1}]]></author><title><![CDATA[{2}]]></title><pubDate>{3}</pubDate></item>", 项.@uin, 项.@author, 项.@text, 项.@time))) & "</channel></rss>"
            Case "gamebbs.qq.com/cgi-bin/bbs/friend/user_info_show"
                页面 = 论坛(帐号?.Element("forum"), 号码)
            Case "user.qbar.qq.com/" & 号码
                Dim 吧 As XElement = 帐号?.Element("qbar")
                编码 = Encoding.UTF8
                页面 = If(吧 Is Nothing, "<html><body>该用户尚未使用Q吧</body></html>", String.Format(
                        "<html><body><h3><strong>{0}<span>({1})</span></strong></h3><dl><dt>性　　别：</dt><dd>{2}</dd><dt>生　　日：</dt><dd>{3}</dd><dt>城　　市：</dt><dd>{4}</dd></dl></body></html>",
                        吧.@nickname, 号码, 吧.@sex, 吧.@birthday, 吧.@city))
            Case "mng.qbar.qq.com/cgi-bin/cafe_ustat_cgi_view.cgi"
                Dim 吧 As XElement = 帐号?.Element("qbar")
                页面 = If(吧 Is Nothing, "{""uin"":" & 号码 & ",""list"":[]}", String.Format("{{""uin"":{0},""list"":[{{""uin"":{0},""s"":{1},""f"":0,""o"":{2},""ol"":{3}}}]}}", 号码, 数(吧, "score"), 数(吧, "active"), 数(吧, "level")))
            Case "shop1.paipai.com/" & 号码 & "/credit.shtml"
                页面 = 拍拍信用(帐号?.Element("paipai"))
            Case "shop1.paipai.com/" & 号码 & "/profile.shtml"
                Dim 拍 As XElement = 帐号?.Element("paipai")
                页面 = If(拍 Is Nothing, "<html><body>您好，该用户已经不存在。</body></html>", String.Format(
                        "<html><head><title>拍拍网-店铺资料</title></head><body><table><tr><td>昵称</td><td id=""nick"" class=""infoBorder""><a href=""http://shop.paipai.com/{0}"" target=_blank>{1}</a></td></tr>" &
                        "<tr><td>店铺名称：{2}</td></tr><tr><td>开店时间：{3}</td></tr><tr><td>商品数量：{4}</td></tr><tr><td>最近登录：{5}</td></tr></table></body></html>",
                        号码, 拍.@nickname, 拍.@shop, 拍.@opened, 拍.@goods, 拍.@lastlogin))
            Case "video.qq.com/v1/user/userinfo"
                Dim 视 As XElement = 帐号?.Element("video")
                页面 = If(视 Is Nothing, "<html><body>该用户还没有开通QQVideo</body></html>", String.Format(
                        "<html><body><ul><li class=""sname"">播客：{0}<span>({1})</span></li><li>来　　自：{2}</li><li class=""nums"">积　　分：{3}<span class=""unit"">分</span></li><li class=""qname"">签　　名：{4}</li>" &
                        "<li><span><img src=""/images/starts.gif"" alt="""" /></span><span>{5}</span></li><li><span><img src=""/images/start2.gif"" alt="""" /></span><span>{6}</span></li><li><span><img src=""/images/start3.gif"" alt="""" /></span><span>{7}</span></li></ul></body></html>",
                        视.@nickname, 号码, 视.@from, 视.@points, 视.@sign, 视.@gold, 视.@silver, 视.@bronze))
            Case "www.taotao.com/v1/space/" & 号码
                Dim 滔 As XElement = 帐号?.Element("taotao")
                编码 = Encoding.UTF8
                页面 = If(滔 Is Nothing, "<html><body>该用户还没有注册滔滔</body></html>", String.Format(
                        "<html><head><title>{1}的滔滔</title><script>var g_thisPic = ""{2}"";var g_thisName = ""{1}"";var g_thisUsn = {3};</script></head><body><ul>" &
                        If(滔.@title = "", "", "<LI>封号：<A class=""ico_new"" href=""http://www.taotao.com/vc1/msgSummary/def?uin={0}"">{4}</a></LI>") &
                        "<LI>性别：{5}</LI><LI>生日：{6}</LI><LI>来自：{7}</LI><LI><pre>自述：{8}</pre></LI><LI>活跃：<span class=""font_red"">{9}</span>天</LI></ul></body></html>",
                        号码, 滔.@name, 滔.@pic, 滔.@usn, 滔.@title, 滔.@sex, 滔.@birthday, 滔.@from, 滔.@desc, 滔.@days))
            ' Any address not listed here gets status 404 with an empty body. Although the program
            ' reaches this server as its HTTP proxy, it never forwards a request to the real host,
            ' which a true proxy would do.
            Case Else
                回复.StatusCode = 404
        End Select
        If 页面 IsNot Nothing Then
            Dim 字节() As Byte = 编码.GetBytes(页面)
            回复.ContentType = "text/html; charset=" & 编码.WebName
            回复.OutputStream.Write(字节, 0, 字节.Length)
        End If
        回复.Close()
    End Sub

    Private Const XML头 As String = "<?xml version=""1.0"" encoding=""gb2312""?>"

    ''' <summary>
    ''' An attribute's value, or "" when the element or the attribute is missing.
    ''' </summary>
    Private Function 取(ByVal 元素 As XElement, ByVal 名 As String) As String
        Return If(元素?.Attribute(名)?.Value, "")
    End Function

    ''' <summary>
    ''' A figure, 0 when missing, so that the readers that split on commas and colons always find it.
    ''' </summary>
    Private Function 数(ByVal 元素 As XElement, ByVal 名 As String) As String
        Return If(取(元素, 名) = "", "0", 取(元素, 名))
    End Function

    Private Function 歌曲(ByVal 空间 As XElement, ByVal 种类 As String) As String
        Return XML头 & "<playlist>" & String.Concat(From 项 In If(空间?.Elements(种类), Enumerable.Empty(Of XElement)())
                                                     Select String.Format("<song><xsong_name><![CDATA[{0}]]></xsong_name><xsinger_name><![CDATA[{1}]]></xsinger_name><xsong_url><![CDATA[{2}]]></xsong_url></song>", 项.@name, 项.@singer, 项.@url)) & "</playlist>"
    End Function

    ''' <summary>
    ''' A cell read by 读取网内(page, 开始, 结束, 修正, 0): the value begins 修正 characters after the end
    ''' of 开始, so 修正 - 1 characters of markup stand between them.
    ''' </summary>
    Private Function 格(ByVal 开始 As String, ByVal 修正 As Integer, ByVal 值 As String, ByVal 结束 As String) As String
        Return 开始 & If(修正 = 1, "", vbLf & Space(修正 - 6) & "<td>") & 值 & 结束
    End Function

    Private Function 论坛(ByVal 坛 As XElement, ByVal 号码 As String) As String
        If 坛 Is Nothing Then Return "<html><body>对不起,无此用户资料</body></html>"
        Dim 页 As New StringBuilder("<html><head><title>QQ论坛-用户资料</title></head><body><table>")
        If 坛.@photo = "1" Then 页.AppendFormat("<tr><td><img src=""http://bbsphoto.qq.com/upload_photo/1161/40/0{0}.gif""></td></tr>", 号码)
        页.AppendFormat("<tr><td><a href=""/level.htm"" target=""_blank"" ><img src=""/images/level/m{0}.gif"" border=""0""></a></td></tr>", 坛.@level)
        页.AppendFormat("<tr><td class=""nick""> <font color=""#FF0000""><b>{0}</b></font></td></tr>", 坛.@nickname)
        For Each 项 In {({"性　　别：</td>", "44", "sex"}), ({"年　　龄：</td>", "33", "age"}), ({"职　　业：</td>", "44", "job"}),
                       ({"论坛生日：", "1", "birthday"}), ({"上次登陆：", "1", "lastlogin"}), ({"经 验 值：</td>", "17", "exp"}),
                       ({"资 历 值：</td>", "17", "seniority"}), ({"推 荐 数：</td>", "6", "recommend"}), ({"精 华 数：</td>", "6", "digest"}),
                       ({"被回复数：</td>", "6", "replied"}), ({"发表原帖：</td>", "6", "posts"}), ({"发表回帖：</td>", "6", "replies"}),
                       ({"收 藏 数：</td>", "6", "favourites"}), ({"被删原帖：</td>", "6", "deletedposts"}), ({"被删回帖：</td>", "6", "deletedreplies"}),
                       ({"被收藏数：</td>", "6", "favourited"})}
            页.Append("<tr><td>" & 格(项(0), CInt(项(1)), 取(坛, 项(2)), "</td>") & "</tr>")
        Next
        页.Append("<tr><td>" & 格("个人文集：</td>", 27, 取(坛, "works"), "                    </font></td>") & "</tr>")
        If 坛.@star IsNot Nothing Then 页.AppendFormat("<tr><td><script>GetStar({0});</script></td><td><script>GetCityName({1});</script></td><td><script>GetFeelingStatus({2});</script></td></tr>", 坛.@star, 坛.@city, 坛.@feeling)
        页.AppendFormat("<tr><td><script>if(1){{document.write('{0}');}}</script></td></tr>", 坛.@sign)
        页.Append("<tr>" & 格("<td width=""559"" class=""rbgs""> <table width=""100%"" border=""0"" cellspacing=""5"">", 41, 取(坛, "desc"), vbLf & "                      </td>") & "</tr>")
        Return 页.Append("</table></body></html>").ToString
    End Function

    ''' <summary>
    ''' The credit page: the seller's and the buyer's sums, then the 18 rating cells (seller's nine,
    ''' then the buyer's nine) between rate-gross and rate-help.
    ''' </summary>
    Private Function 拍拍信用(ByVal 拍 As XElement) As String
        If 拍 Is Nothing Then Return "<html><body>您好，该用户已经不存在。</body></html>"
        Dim 页 As New StringBuilder("<html><head><title>拍拍网-信用评价</title></head><body><ul>")
        页.AppendFormat("<li><span>买家昵称：</span><strong>{0}<span class=""lv""></span></strong></li><li>所 在 地：{1}</li><li>最近登录：{2}</li></ul>", 拍.@nickname, 拍.@city, 拍.@lastlogin)
        Dim 格子 As New List(Of String)
        For Each 方 In {"seller", "buyer"}
            Dim 和 As XElement = 拍.Element(方)
            If 和 Is Nothing Then Continue For
            Dim 类 As String = If(方 = "seller", "num", "buynum")
            页.AppendFormat("<p>{0}信用等级</p><div class=""rate-gross{1}""><table><tr><td class=""goodtd"">好评</td><td class=""good_{2}"">{3}</td><td class=""normaltd"">中评</td><td class=""normal_{2}"">{4}</td>" &
                           "<td class=""badtd"">差评</td><td class=""bad_{2}"">{5}</td><td>({6})</td><td><span>{7}</span></td></tr></table></div>",
                           If(方 = "seller", "卖家", "买家"), If(方 = "seller", "1", "2"), 类, 和.@good, 和.@normal, 和.@bad, 和.@credit, 和.@rate)
            格子.AddRange(和.@grid.Split(" "c))
        Next
        页.Append("<div class=""rate-gross""><table><tr>")
        For Each 值 In 格子
            页.AppendFormat("<td><a href=""#"" tag=""rDate"" class=""rate-links"" title=""rate-detail"">{0}</a></td>", 值)
        Next
        Return 页.Append("</tr></table></div><div class=""rate-help"">?</div></body></html>").ToString
    End Function

End Module
