''' <summary>
''' Holds the constants for looking up an account number across several web services and reading
''' fields from the pages they return. 网页地址 holds URL templates whose {0} and {1} are
''' composite-format placeholders for String.Format. The marker classes that follow each cover one
''' page family, and most fields come as a triple: an opening text fragment, a closing fragment, and
''' an integer 修正值. 拍拍 also carries a table of seller badge attributes. 枚举 maps the numeric codes
''' these services use for star sign, city, relationship status, marital status and blood type to
''' named values.
''' </summary>
Public Class 网页地址
    Public Const 软件更新 As String = "http://www.skycn.com/soft/55884.html"
    Public Const 登入QQ As String = "http://ui.ptlogin2.qq.com/cgi-bin/login?appid=14900102&hide_title_bar=1&qlogin_jumpname=xiaoyou_qlogin&s_url=http://xiaoyou.qq.com/index.php%3Fmod%3Dlogin&css=http://imgcache.qq.com/campus/login/login.css"
    Public Const 空白页 As String = "about:blank"
    Public Const 登入后跳转1 As String = "http://xiaoyou.qq.com/index.php?mod=home"
    Public Const 登入后跳转2 As String = "http://reg.xiaoyou.qq.com/reg.php?mod=campususer&act=register&invite_flag=4"
    Public Const 个人号码状态 As String = "http://my.qq.com/my_login_info.php"
    Public Const 密保 As String = "http://aq.qq.com/cn/manage/my_mb?source=12"
    Public Const 金银宝箱 As String = "http://minigamecgi.qq.com/cgi-bin/hlbox0801_check_login"
    Public Const 黄砖页面 As String = "http://imgcache.qq.com/qzone/mall/v3/vip/portal/series.htm"
    Public Const 黄砖信息 As String = "http://vip.qzone.qq.com/fcg-bin/fcg_show_portalinfo?t="
    Public Const 查询QQ在线情况 As String = "http://wpa.qq.com/pa?p=1:{0}:3"
    Public Const QQ游戏资料_QQ版_网页 As String = "http://ied-gameinfo.qq.com/n_other.htm?frienduin={0}"
    Public Const QQ秀_网页 As String = "http://im.qq.com/client/info/hummer_client_info_v2.html?frienduin={0}"
    Public Const QQ空间_网页 As String = "http://user.qzone.qq.com/{0}"
    Public Const QQ空间_网页2 As String = "http://{0}.qzone.qq.com"
    Public Const QQ空间头像_GIF As String = "http://qlogo4.store.qq.com/qzonelogo/{0}/1/0"
    Public Const QQ宠物资料_网页 As String = "http://im.qq.com/client/info/qq_pet_info.html?&frienduin={0}"
    Public Const QQ空间背景音乐_XML As String = "http://qzone-music.qq.com/fcg-bin/cgi_playlist_xml.fcg?uin={0}"
    Public Const QQ空间音乐收藏_XML As String = "http://qzone-music.qq.com/fcg-bin/fcgi_agent_zhenghe.fcg?UIN={0}&TYPE=16&PAGE_START=1&PAGE_END=10000&SELECT_FLAG=1"
    Public Const QQ空间个人信息_XML As String = "http://users.qzone.qq.com/fcg-bin/cgi_access_self.fcg?type=3&uin={0}"
    Public Const QQ空间访问次数查询_结构 As String = "http://g.qzone.qq.com/fcg-bin/cgi_emotion_list.fcg?uin={0}"
    Public Const 在线状态_GIF As String = "http://wpa.paipai.com/pa?p=1:{0}:16"
    Public Const QQ空间最近访客_XML As String = "http://users.qzone.qq.com/fcg-bin/cgi_access_self.fcg?type=4&uin={0}"
    Public Const QQ空间最后的访客还到过_XML As String = "http://users.qzone.qq.com/fcg-bin/cgi_visitor_related.fcg?uin={0}"
    Public Const QQ空间礼物_下载 As String = "http://drift.qzone.qq.com/cgi-bin/getgiftlist?uin={0}&page=1&type=1 "
    Public Const QQ空间日志列表_下载 As String = "http://b.qzone.qq.com/cgi-bin/blognew/blog_get_titlelist?uin={0}&vuin=0&property=GoRE&category=&numperpage={1}&sorttype=0&arch=0&pos=0&direct=1&r=0.8082843897968415"
    Public Const QQ空间留言板_RSS As String = "http://m.qzone.qq.com/cgi-bin/new/msgb_page.cgi?uin={0}&archive=0&start=1&num={1}"
    Public Const QQ论坛用户资料_网页 As String = "http://gamebbs.qq.com/cgi-bin/bbs/friend/user_info_show?ln={0}"
    Public Const QQ论坛等级_GIF As String = "http://gamebbs.qq.com/images/level/m{0}.gif"
    Public Const QQ论坛头像_GIF As String = "http://bbsphoto.qq.com/upload_photo/1161/40/0{0}.gif"
    Public Const Q吧用户资料_网页 As String = "http://user.qbar.qq.com/{0}"
    Public Const Q吧用户资料_结构 As String = "http://mng.qbar.qq.com/cgi-bin/cafe_ustat_cgi_view.cgi?uin={0}"
    Public Const Q吧发帖资料_结构 As String = "http://bbs.qbar.qq.com/cgi-bin/cafe_cgi_bbs_post_view.cgi?uin={0}"
    Public Const QQ书签_网页 As String = "http://shuqian.qq.com/{0}"
    Public Const QQ相册_网页 As String = "http://{0}.photo.qq.com"
    Public Const 拍拍用户资料_网页 As String = "http://shop1.paipai.com/{0}/profile.shtml"
    Public Const 拍拍信用评价_网页 As String = "http://shop1.paipai.com/{0}/credit.shtml"
    Public Const QQVideo用户资料_网页 As String = "http://video.qq.com/v1/user/userinfo?u={0}"
    Public Const 滔滔_头像_JPG As String = "http://h.taotao.com/images/head/32/24/03/66/{0}_1.jpg"
    Public Const 滔滔_空间_网页 As String = "http://www.taotao.com/v1/space/{0}"
    Public Const 滔滔_叨友_网页 As String = "http://www.taotao.com/v1/relation/friend?qq={0}"

End Class
''' <summary>
''' Opening span tags for the fields on the account status page at 个人号码状态. Each field is identified
''' only by its span id, and all of them share the single closing tag 标签结束. A field's text is
''' therefore whatever lies between its opening tag and the next "&lt;/span&gt;".
''' </summary>
Public Class 号码状态
    Public Const 昵称 As String = "<span id='out_nick'>"
    Public Const 姓名 As String = "<span id='out_name'>"
    Public Const QQ号 As String = "<span id='out_uin'>"
    Public Const 会员 As String = "<span id='out_is_club'>"
    Public Const 红砖 As String = "<span id='out_is_qshow'>"
    Public Const 黄砖 As String = "<span id='out_is_qzone'>"
    Public Const 绿砖 As String = "<span id='out_is_qmusic'>"
    Public Const Q豆余额 As String = "<span id='out_ret_bean'>"
    Public Const 可领取的Q豆 As String = "<span id='out_get_bean'>"
    Public Const 标签结束 As String = "</span>"
End Class
''' <summary>
''' Marker triples for the forum user page. Most closing markers are the same "&lt;/td&gt;", so a
''' closing marker identifies a field only together with its opening marker. The 修正值 values range
''' from 0 to 111 and differ even between fields that share the same closing text, so each offset
''' belongs to its own field and cannot be copied to another.
''' </summary>
Friend Class 论坛
    ''' <summary>
    ''' The opening marker ends with the image path "/images/level/m" and the closing marker starts
    ''' with ".gif", so the text between them is the variable part of the level image name. It fits
    ''' the {0} slot of 网页地址.QQ论坛等级_GIF. For example, src "/images/level/m5.gif" yields "5" and
    ''' rebuilds ".../images/level/m5.gif".
    ''' </summary>
    Public Const 论坛等级_开始 As String = "htm"" target=""_blank"" ><img src=""/images/level/m"
    Public Const 论坛等级_结束 As String = ".gif"" border=""0""></a></td>"
    Public Const 论坛等级_修正值 As Integer = 0
    Public Const 论坛昵称_开始 As String = "> <font color=""#FF0000""><b>"
    Public Const 论坛昵称_结束 As String = "</b></font>"
    Public Const 论坛昵称_修正值 As Integer = 32
    Public Const 论坛性别_开始 As String = "性　　别：</td>"
    Public Const 论坛性别_结束 As String = "</td>"
    Public Const 论坛性别_修正值 As Integer = 98
    Public Const 论坛年龄_开始 As String = "年　　龄：</td>"
    Public Const 论坛年龄_结束 As String = "</td>"
    Public Const 论坛年龄_修正值 As Integer = 86
    ''' <summary>
    ''' These three fields (star sign, city, relationship) are bracketed by a script function call
    ''' and ");". What lies between is the call's argument, not visible text. This is why their
    ''' offsets are 0 while the label-based fields next to them use larger ones.
    ''' </summary>
    Public Const 论坛星座_开始 As String = "GetStar("
    Public Const 论坛星座_结束 As String = ");"
    Public Const 论坛星座_修正值 As Integer = 0
    Public Const 论坛城市_开始 As String = "GetCityName("
    Public Const 论坛城市_结束 As String = ");"
    Public Const 论坛城市_修正值 As Integer = 0
    Public Const 论坛感情_开始 As String = "GetFeelingStatus("
    Public Const 论坛感情_结束 As String = ");"
    Public Const 论坛感情_修正值 As Integer = 0
    Public Const 论坛职业_开始 As String = "职　　业：</td>"
    Public Const 论坛职业_结束 As String = "</td>"
    Public Const 论坛职业_修正值 As Integer = 98
    ''' <summary>
    ''' 论坛生日 and 上次登陆 open on the label text itself rather than on a closing "&lt;/td&gt;". That is
    ''' why their offset, 26, differs from the offsets of the labels that end in "&lt;/td&gt;".
    ''' </summary>
    Public Const 论坛生日_开始 As String = "论坛生日："
    Public Const 论坛生日_结束 As String = "</td>"
    Public Const 论坛生日_修正值 As Integer = 26
    Public Const 上次登陆_开始 As String = "上次登陆："
    Public Const 上次登陆_结束 As String = "</td>"
    Public Const 上次登陆_修正值 As Integer = 26
    Public Const 经验值_开始 As String = "经 验 值：</td>"
    Public Const 经验值_结束 As String = "</td>"
    Public Const 经验值_修正值 As Integer = 60
    Public Const 资历值_开始 As String = "资 历 值：</td>"
    Public Const 资历值_结束 As String = "</td>"
    Public Const 资历值_修正值 As Integer = 60
    Public Const 个人文集_开始 As String = "个人文集：</td>"
    ''' <summary>
    ''' The run of leading spaces is part of the marker. A change in the page's indentation would
    ''' stop this closing marker from matching, and the same holds for 个人说明_结束.
    ''' </summary>
    Public Const 个人文集_结束 As String = "                    </font></td>"
    Public Const 个人文集_修正值 As Integer = 71
    Public Const 推荐数_开始 As String = "推 荐 数：</td>"
    Public Const 推荐数_结束 As String = "</td>"
    Public Const 推荐数_修正值 As Integer = 49
    Public Const 精华数_开始 As String = "精 华 数：</td>"
    Public Const 精华数_结束 As String = "</td>"
    Public Const 精华数_修正值 As Integer = 49
    Public Const 被回复数_开始 As String = "被回复数：</td>"
    Public Const 被回复数_结束 As String = "</td>"
    Public Const 被回复数_修正值 As Integer = 49
    Public Const 发表原帖_开始 As String = "发表原帖：</td>"
    Public Const 发表原帖_结束 As String = "</td>"
    Public Const 发表原帖_修正值 As Integer = 49
    Public Const 发表回帖_开始 As String = "发表回帖：</td>"
    Public Const 发表回帖_结束 As String = "</td>"
    Public Const 发表回帖_修正值 As Integer = 49
    Public Const 收藏数_开始 As String = "收 藏 数：</td>"
    Public Const 收藏数_结束 As String = "</td>"
    Public Const 收藏数_修正值 As Integer = 26
    Public Const 被删原帖_开始 As String = "被删原帖：</td>"
    Public Const 被删原帖_结束 As String = "</td>"
    Public Const 被删原帖_修正值 As Integer = 72
    Public Const 被删回帖_开始 As String = "被删回帖：</td>"
    Public Const 被删回帖_结束 As String = "</td>"
    Public Const 被删回帖_修正值 As Integer = 72
    Public Const 被收藏数_开始 As String = "被收藏数：</td>"
    Public Const 被收藏数_结束 As String = "</td>"
    Public Const 被收藏数_修正值 As Integer = 26
    ''' <summary>
    ''' The signature sits inside a script document.write call. It is bracketed by
    ''' "){document.write('" and ");}&lt;/script&gt;&lt;/td&gt;", so the captured text still carries
    ''' the script's quoting.
    ''' </summary>
    Public Const 论坛签名_开始 As String = "){document.write('"
    Public Const 论坛签名_结束 As String = ");}</script></td>"
    Public Const 论坛签名_修正值 As Integer = 1
    ''' <summary>
    ''' Long attribute-exact opening marker: the width value, the class name and the spacing must
    ''' all match the page text character for character.
    ''' </summary>
    Public Const 个人说明_开始 As String = "<td width=""559"" class=""rbgs""> <table width=""100%"" border=""0"" cellspacing=""5"">"
    Public Const 个人说明_结束 As String = "                      </td>"
    Public Const 个人说明_修正值 As Integer = 111
End Class
''' <summary>
''' The first four pairs bracket values in a JSON-like response by key, ",\"s\":" up to the next
''' ",\"". Because of this they have no 修正值. The remaining pairs are HTML markers, and each has an
''' offset of 1.
''' </summary>
Friend Class Q吧用户资料
    Public Const 积分_开始 As String = ",""s"":"
    Public Const 积分_结束 As String = ","""
    Public Const 活跃_开始 As String = ",""o"":"
    Public Const 活跃_结束 As String = ","""
    Public Const 等级_开始 As String = ",""ol"":"
    ''' <summary>
    ''' 等级 is closed by "}]}" rather than by ",\"", so this key has to be the last one in its
    ''' object. If another key followed it, the capture would run past it.
    ''' </summary>
    Public Const 等级_结束 As String = "}]}"
    Public Const 未知_开始 As String = ",""f"":"
    Public Const 未知_结束 As String = ","""
    Public Const 昵称_开始 As String = "<h3><strong>"
    Public Const 昵称_结束 As String = "<span>("
    Public Const 昵称_修正值 As Integer = 1
    Public Const 性别_开始 As String = "<dl><dt>性　　别：</dt><dd>"
    Public Const 性别_结束 As String = "</dd>"
    Public Const 性别_修正值 As Integer = 1
    Public Const 生日_开始 As String = "<dt>生　　日：</dt><dd>"
    Public Const 生日_结束 As String = "</dd>"
    Public Const 生日_修正值 As Integer = 1
    Public Const 城市_开始 As String = "<dt>城　　市：</dt><dd>"
    Public Const 城市_结束 As String = "</dd>"
    Public Const 城市_修正值 As Integer = 1
    ''' <summary>
    ''' The opening marker ends at the link text of the homepage anchor, and the closing marker is
    ''' the anchor's end. The captured text is therefore the visible link, not its href.
    ''' </summary>
    Public Const 主页_开始 As String = "qzone.qq.com"" target=""_blank"">"
    Public Const 主页_结束 As String = "</a></dd>"
    Public Const 主页_修正值 As Integer = 1
End Class
''' <summary>
''' Marker triples for the microblog profile page, all with offset 1. 昵称, 身份 and 头像 read JavaScript
''' variable assignments, from "var g_this... = " up to the terminating quote or semicolon. The
''' others read labelled list items.
''' </summary>
Friend Class 滔滔
    Public Const 昵称_开始 As String = "var g_thisName = """
    Public Const 昵称_结束 As String = """;"
    Public Const 昵称_修正值 As Integer = 1

    ''' <summary>
    ''' The value has no surrounding quotes, so it ends at the first ";". 昵称 and 头像, in contrast,
    ''' close on "\";".
    ''' </summary>
    Public Const 身份_开始 As String = "var g_thisUsn = "
    Public Const 身份_结束 As String = ";"
    Public Const 身份_修正值 As Integer = 1

    Public Const 活跃天数_开始 As String = "：<span class=""font_red"">"
    Public Const 活跃天数_结束 As String = "</span>"
    Public Const 活跃天数_修正值 As Integer = 1

    Public Const 性别_开始 As String = "<LI>性别："
    Public Const 性别_结束 As String = "</LI>"
    Public Const 性别_修正值 As Integer = 1

    ''' <summary>
    ''' This opening marker contains a {0} placeholder. As stored, it holds literal braces and
    ''' matches page text only after the account number has been formatted into it.
    ''' </summary>
    Public Const 封号_开始 As String = "<LI>封号：<A class=""ico_new"" href=""http://www.taotao.com/vc1/msgSummary/def?uin={0}"">"
    Public Const 封号_结束 As String = "</a></LI>"
    Public Const 封号_修正值 As Integer = 1

    Public Const 生日_开始 As String = "<LI>生日："
    Public Const 生日_结束 As String = "</LI>"
    Public Const 生日_修正值 As Integer = 1

    Public Const 来自_开始 As String = "<LI>来自："
    Public Const 来自_结束 As String = "</LI>"
    Public Const 来自_修正值 As Integer = 1

    Public Const 自述_开始 As String = "<pre>自述："
    Public Const 自述_结束 As String = "</pre></LI>"
    Public Const 自述_修正值 As Integer = 1

    Public Const 头像_开始 As String = "var g_thisPic = """
    Public Const 头像_结束 As String = """;"
    Public Const 头像_修正值 As Integer = 1
End Class
''' <summary>
''' Marker triples for the video user page, all with offset 1. The three 上榜记录 markers differ only in
''' the star image name that comes before the count ("starts", "start2", "start3"). Each one must
''' keep its own image name, or two ranks would read the same number.
''' </summary>
Friend Class QQVideo
    Public Const 播客_开始 As String = "<li class=""sname"">播客："
    Public Const 播客_结束 As String = "<span>"
    Public Const 播客_修正值 As Integer = 1

    Public Const 积分_开始 As String = "<li class=""nums"">积　　分："
    Public Const 积分_结束 As String = "<span class="
    Public Const 积分_修正值 As Integer = 1
    Public Const 上榜记录金_开始 As String = "starts.gif"" alt="""" /></span><span>"
    Public Const 上榜记录金_结束 As String = "</span>"
    Public Const 上榜记录金_修正值 As Integer = 1

    Public Const 上榜记录银_开始 As String = "start2.gif"" alt="""" /></span><span>"
    Public Const 上榜记录银_结束 As String = "</span>"
    Public Const 上榜记录银_修正值 As Integer = 1

    Public Const 上榜记录铜_开始 As String = "start3.gif"" alt="""" /></span><span>"
    Public Const 上榜记录铜_结束 As String = "</span>"
    Public Const 上榜记录铜_修正值 As Integer = 1
    Public Const 来自_开始 As String = "<li>来　　自："
    Public Const 来自_结束 As String = "</li>"
    Public Const 来自_修正值 As Integer = 1
    Public Const 签名_开始 As String = "<li class=""qname"">签　　名："
    Public Const 签名_结束 As String = "</li>"
    Public Const 签名_修正值 As Integer = 1

End Class
''' <summary>
''' Marker pairs for the marketplace profile and credit pages. 拍拍昵称_开始 embeds {0}, so it matches
''' only after formatting with the account number. The 卖家/买家/总文 and 信用/好评率 pairs carry no offset.
''' </summary>
Friend Class 拍拍
    Public Const 拍拍昵称_开始 As String = """ class=""infoBorder""><a href=""http://shop.paipai.com/{0}"" target=_blank>"
    Public Const 拍拍昵称_结束 As String = "</a>"
    Public Const 拍拍昵称_修正值 As Integer = 1
    Public Const 城市_开始 As String = "<li>所 在 地："
    Public Const 城市_结束 As String = "</li>"
    Public Const 城市_修正值 As Integer = 1
    Public Const 店铺名称_开始 As String = "店铺名称："
    Public Const 店铺名称_结束 As String = "</td>"
    Public Const 店铺名称_修正值 As Integer = 1
    Public Const 最近登入_开始 As String = "最近登录："
    Public Const 最近登入_结束 As String = "</td>"
    Public Const 最近登入_修正值 As Integer = 1
    Public Const 开店时间_开始 As String = "开店时间："
    Public Const 开店时间_结束 As String = "</td>"
    Public Const 开店时间_修正值 As Integer = 1
    Public Const 商品数量_开始 As String = "商品数量："
    Public Const 商品数量_结束 As String = "</td>"
    Public Const 商品数量_修正值 As Integer = 1
    Public Const 卖家_开始 As String = "<div class=""rate-gross1"">"
    Public Const 卖家_结束 As String = "</div>"
    Public Const 买家_开始 As String = "<div class=""rate-gross2"">"
    Public Const 买家_结束 As String = "</div>"
    ''' <summary>
    ''' 总文 ends at the opening of the following help div rather than at "&lt;/div&gt;". The captured
    ''' block therefore contains everything up to that next section, including any nested divs.
    ''' </summary>
    Public Const 总文_开始 As String = "<div class=""rate-gross"">"
    Public Const 总文_结束 As String = "<div class=""rate-help"">"
    '评价
    Public Const 评价_开始 As String = "<td><ahref=""#""tag=""rDate"""
    Public Const 评价_结束 As String = "</a></td>"
    Public Const 评价_修正 As Integer = 39

    ''' <summary>
    ''' "&gt;(" and ")&lt;" bracket a value that is shown in parentheses between two tags.
    ''' </summary>
    Public Const 信用_开始 = ">("
    Public Const 信用_结束 = ")<"
    Public Const 好评率_开始 As String = "<span>"
    Public Const 好评率_结束 As String = "</span>"
    Public Const 好评_总计_开始 As String = "<tdclass=""goodtd"">好评</td>"
    Public Const 好评_总计_结束 As String = "</td>"
    Public Const 好评_总计_修正 As Integer = 10
    Public Const 中评_总计_开始 As String = "<tdclass=""normaltd"">中评</td>"
    Public Const 中评_总计_结束 As String = "</td>"
    Public Const 中评_总计_修正 As Integer = 10
    Public Const 差评_总计_开始 As String = "<tdclass=""badtd"">差评</td>"
    Public Const 差评_总计_结束 As String = "</td>"
    Public Const 差评_总计_修正 As Integer = 10

    ''' <summary>
    ''' One row per seller badge. In every row, index 0 is the key, indexes 1 and 2 are numbers
    ''' (converted implicitly to strings), 3 is a group name, 4 is the description, 5 is a help URL,
    ''' and 6 to 14 are further settings, with 14 holding the link target. Index 2 is always a power
    ''' of two, but 268435456, 1024 and 512 each appear in two rows, so one bit value does not
    ''' identify a single row. The last row has a sixteenth element and a "{{qq}}" token in its URL.
    ''' Code that reads this table must not assume every row has the same length.
    ''' </summary>
    Public Shared ReadOnly 认证方式资料()() As String = New String()() {New String() {"validmobile", 0, 1, "auth", "已通过手机认证", "http://help.paipai.com/content/help_10216.shtml", "-141", "-23", "20", "15", "3", "0", "0", "0", "_blank"}, New String() {"tenpay", 10, 4, "property1", "该商品支持财付通，买家先付款到财付通，收货满意后卖家才拿到钱，安全可靠。 ", "https://www.tenpay.com/zft/qa/qa_1.shtml", "-120", "-23", "20", "16", "3", "0", "0", "0", "_blank"}, New String() {"idcard", 1, 2, "auth", "该卖家已通过拍拍网个人实名认证，使用身份证进行认证拥有真实身份，具有营业资格。", "http://help.paipai.com/content/help_10216.shtml", "-35", "-322", "20", "35", "3", "0", "0", "0", "_blank"}, New String() {"athenbank", 3, 8, "auth", "该卖家已通过拍拍网个人实名认证，使用身份证进行认证拥有真实身份，具有营业资格。", "http://help.paipai.com/content/help_10216.shtml", "-35", "-322", "20", "35", "3", "0", "0", "0", "_blank"}, New String() {"patriarch", 16, 256, "property1", "该卖家拥有拍拍元勋特权身份，具有丰富经验和良好信誉，是拍拍网元老级卖家。", "http://help.paipai.com/2008/explain/#patriarch", "-100", "0", "16", "16", "5", "0", "0", "0", "_blank"}, New String() {"helpangle", 19, 2048, "property1", "该卖家拥有互助天使特权身份，多次参与帮助教程编写等活动，也积极解答新手买家问题，给买家提供帮助。", "http://help.paipai.com/2008/explain/#helpangle", "-122", "0", "16", "16", "5", "0", "0", "0", "_blank"}, New String() {"freegoldmedal", 21, 8192, "property1", "该卖家拥有免费金牌特权身份，可完全免费的享有拍拍网的全部服务，在拍拍网有过突出贡献。", "http://help.paipai.com/2008/explain/#patriarch", "-145", "-1", "16", "16", "5", "0", "0", "0", "_blank"}, New String() {"qccicon", 24, 65536, "property1", "该卖家已通过严格的QQ空间审核和拍拍网个人实名认证，可为买家提供优质的QQ空间个性化虚拟商品。", "http://help.paipai.com/content/help_30120.shtml", "-130", "-406", "16", "16", "5", "0", "0", "0", "_blank"}, New String() {"athensafe", 36, 268435456, "property1", "该卖家已加入诚信保证计划，所出售的商品均支持先行赔付服务，保证购物更安全。", "http://help.paipai.com/content/help_208.shtml?PTAG=1020.4.5", "-100", "-345", "20", "36", "1", "0", "0", "0", "_blank"}, New String() {"bigsage", 36, 268435456, "property1", "该卖家已加入诚信保证计划，所出售的商品均支持先行赔付服务，保证购物更安全。", "http://help.paipai.com/content/help_208.shtml?PTAG=1020.4.5", "0", "-365", "40", "179", "1", "0", "0", "5", "_blank"}, New String() {"bigreally", 56, 512, "property2", "该卖家已通过诚信保证计划认证，该商品支持-假一赔三，保证正品。", "http://www.paipai.com/mobile/help/index.shtml", "0", "-198", "40", "179", "1", "0", "0", "5", "_blank"}, New String() {"bigwomen", 50, 1024, "property2", "该商品为精品女装，经过人工严格审核并加入诚信保证计划，如有质量问题可先行赔付给买家，实物拍摄，品质保证。", "http://help.paipai.com/content/help_20119.shtml", "0", "-282", "40", "179", "1", "0", "0", "5", "_blank"}, New String() {"shangpin", 50, 1024, "property2", "该商品为精品女装，经过人工严格审核并加入诚信保证计划，如有质量问题可先行赔付给买家，实物拍摄，品质保证。", "http://help.paipai.com/content/help_20119.shtml", "-96", "-178", "17", "16", "10", "0", "0", "0", "_blank"}, New String() {"licence", 55, 32768, "property2", "该卖家已通过拍拍网严格的商家营业执照认证，具有合法营业资格，可为买家提供优质的商品和服务。 ", "http://help.paipai.com/content/help_10226.shtml", "0", "-322", "20", "36", "1", "0", "0", "0", "_blank"}, New String() {"legend-shop-1", 49, 512, "property2", "拍拍保障，支持假一赔三，如有质量问题，买家可致电0755-83762288-1-4", "http://shop1.paipai.com/{{qq}}/credit.shtml", "-90", "-406", "16", "16", "1", "1", "0", "0", "_blank", "拍拍保障"}}
End Class
''' <summary>
''' Numeric codes for profile attributes, one enum per service or field. The same star sign has a
''' different number in each service. For example, 白羊座 is 1 in 论坛星座, 3 in Q吧星座 and 12 in 空间星座. A
''' value must be cast to the enum of the service it came from, never converted between these enums
''' by number.
''' </summary>
Public Class 枚举
    ''' <summary>
    ''' Forum codes run from 1 (白羊座) to 12 (魔羯座), with 0 meaning 保密. Members are declared out of
    ''' numeric order, so declaration order is not value order.
    ''' </summary>
    Public Enum 论坛星座 As Integer
        保密 = 0
        魔羯座 = 10
        水瓶座 = 11
        双鱼座 = 12
        白羊座 = 1
        金牛座 = 2
        双子座 = 3
        巨蟹座 = 4
        狮子座 = 5
        处女座 = 6
        天秤座 = 7
        天蝎座 = 8
        射手座 = 9
    End Enum
    ''' <summary>
    ''' 0 to 11 in the order listed, from 魔羯座 to 射手座.
    ''' </summary>
    Public Enum Q吧星座 As Integer
        魔羯座 = 0
        水瓶座 = 1
        双鱼座 = 2
        白羊座 = 3
        金牛座 = 4
        双子座 = 5
        巨蟹座 = 6
        狮子座 = 7
        处女座 = 8
        天秤座 = 9
        天蝎座 = 10
        射手座 = 11
    End Enum
    ''' <summary>
    ''' 0 means 保密, 1 means 未婚 and 2 means 已婚. The members are declared in descending order.
    ''' </summary>
    Public Enum 空间婚否 As Integer
        已婚 = 2
        未婚 = 1
        保密 = 0
    End Enum
    ''' <summary>
    ''' Codes run without gaps from 0 (保密) to 35 (国外). Any number above 35 has no named member and
    ''' prints as its number.
    ''' </summary>
    Public Enum 城市 As Integer
        保密 = 0
        北京 = 1
        上海 = 2
        天津 = 3
        重庆 = 4
        广东 = 5
        山西 = 6
        河北 = 7
        黑龙江 = 8
        辽宁 = 9
        吉林 = 10
        江苏 = 11
        安徽 = 12
        山东 = 13
        浙江 = 14
        江西 = 15
        福建 = 16
        湖南 = 17
        湖北 = 18
        河南 = 19
        内蒙古 = 20
        海南 = 21
        广西 = 22
        贵州 = 23
        四川 = 24
        云南 = 25
        陕西 = 26
        甘肃 = 27
        宁夏 = 28
        青海 = 29
        新疆 = 30
        西藏 = 31
        香港 = 32
        台湾 = 33
        澳门 = 34
        国外 = 35
    End Enum
    ''' <summary>
    ''' 未填写 is -1, so code that stores this value needs a signed type. Codes 0 to 4 are the actual
    ''' blood types and 其他血型.
    ''' </summary>
    Public Enum 空间血型 As Integer
        O血型 = 0
        A血型 = 1
        B血型 = 2
        AB血型 = 3
        其他血型 = 4
        未填写 = -1
    End Enum
    ''' <summary>
    ''' Codes run without gaps from 0 (暂时保密) to 5 (失恋中).
    ''' </summary>
    Public Enum 感情 As Integer
        暂时保密 = 0
        感情空白 = 1
        情窦初开 = 2
        恋爱中 = 3
        感情稳定 = 4
        失恋中 = 5
    End Enum
    ''' <summary>
    ''' Space codes run from 1 (金牛座) to 12 (白羊座). There is no member for 0, so an unset or secret
    ''' value has no name here, unlike 论坛星座.
    ''' </summary>
    Public Enum 空间星座 As Integer
        魔羯座 = 9
        水瓶座 = 10
        双鱼座 = 11
        白羊座 = 12
        金牛座 = 1
        双子座 = 2
        巨蟹座 = 3
        狮子座 = 4
        处女座 = 5
        天秤座 = 6
        天蝎座 = 7
        射手座 = 8
    End Enum
End Class
