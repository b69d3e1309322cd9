' Runs a profile lookup for a number typed into a user control and clears or extends its results.
' Button1, or any caller of 启动异步操作, hands the input box's text to a background worker. The worker
' turns the text into a number and runs S_查询 off the UI thread; the completion handler then
' reports an error or the finished target in Label1 and a message box. The QQ号码 field is filled
' during the lookup and read at completion. The site buttons open the number's page in the
' external browser, Button5 resets everything, and the embedded browsers scroll their loaded
' content into view.
Imports MIVAFEN.WELVOTIA.模块.网络

Partial Public Class 资料_直查
    Inherits System.Windows.Forms.UserControl
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser7 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents WebBrowser8 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    ''' <summary>
    ''' The target number, set by S_查询 and read by every address and label.
    ''' </summary>
    Dim QQ号码 As Int64

    Private Sub 资料_直查_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The input box starts with a sample number, and the label starts with no target until a
        ' lookup finishes.
        Me.QQ录入.Text = "123456789"
        Me.Label1.Text = "目标：无"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.启动异步操作()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim strKeyWork As String = "<a class=""show_link"" id=""detail_ID_1"" href=""javascript:Go_url(urls['detail_ID']);"">点击查看形象详情</a>"
        If DirectCast(sender, WebBrowser).DocumentText.Contains(strKeyWork) Then
            DirectCast(sender, WebBrowser).DocumentText.Replace("链接", "")
        Else
            ' When the loaded page lacks the detail link, the element with id flash_ID is scrolled
            ' so that it aligns with the top of the browser's view.
            DirectCast(sender, WebBrowser).Document.GetElementById("flash_ID").ScrollIntoView(True)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' 清空: the boxes, the lists and the pictures that a lookup filled, and the target label as at load.
        Call 初始化控件(Me)
        ' ListView.Clear removes the columns as well as the items, so whatever fills these lists
        ' next must add its columns again.
        For Each 列表 As ListView In New ListView() {ListView1, ListView2, ListView3, ListView4, ListView5, ListView6, ListView7}
            列表.Clear()
        Next
        ' Loading about:blank empties each browser; for WebBrowser5 and WebBrowser6 this raises
        ' DocumentCompleted with no images, which the scroll handler below allows for.
        For Each 图片 As WebBrowser In New WebBrowser() {WebBrowser1, WebBrowser2, WebBrowser3, WebBrowser4, WebBrowser5, WebBrowser6, WebBrowser7, WebBrowser8}
            图片.Navigate("about:blank")
        Next
        Me.Label1.Text = "目标：无"
    End Sub

    Private Sub 网站_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click, Button7.Click, Button9.Click, Button4.Click, Button6.Click, Button8.Click, Button12.Click
        ' Opens the number's page on the button's site in the user's browser.
        Dim 地址 As String = 网页地址.QQ空间_网页
        ' Select Case True tests each case in order and takes the first whose sender comparison is
        ' true, so each button maps to exactly one address.
        Select Case True
            Case sender Is Button3 : 地址 = 网页地址.Q吧用户资料_网页
            Case sender Is Button7 : 地址 = 网页地址.QQ论坛用户资料_网页
            Case sender Is Button9 : 地址 = 网页地址.滔滔_空间_网页
            Case sender Is Button4 : 地址 = 网页地址.QQ相册_网页
            Case sender Is Button6 : 地址 = 网页地址.QQ书签_网页
            Case sender Is Button8 : 地址 = 网页地址.拍拍用户资料_网页
            Case sender Is Button12 : 地址 = 网页地址.QQVideo用户资料_网页
        End Select
        地址 = String.Format(地址, CLng(Val(QQ录入.Text)))
        Try
            Process.Start(地址)
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono cannot open an address through the shell; the desktop's opener can.
            Process.Start("xdg-open", 地址)
        End Try
    End Sub

    Private Sub WebBrowser5_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser5.DocumentCompleted, WebBrowser6.DocumentCompleted
        ' The forum avatar and level picture: the loaded picture is brought into view. A blank page
        ' has none.
        Dim 图片s As HtmlElementCollection = DirectCast(sender, WebBrowser).Document.Images
        ' Only the first image on the page is scrolled to the top of the view.
        If 图片s.Count > 0 Then 图片s(0).ScrollIntoView(True)
    End Sub

#Region "异步处理"

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Val reads only the leading numeric part of the text and gives 0 when there is none, so
        ' "12345abc" becomes 12345 and an empty box becomes 0. CLng then rounds any fraction. The
        ' text is the box's, read on the UI thread and handed on by 启动异步操作.
        S_查询(CLng(Val(e.Argument)))
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' Error is tested before Cancelled, so a failed lookup only shows the exception message
        ' and leaves the label unchanged.
        If e.Error IsNot Nothing Then
            MsgBox("Error: " & e.Error.Message)
        ElseIf e.Cancelled Then
            Label1.Text = "目标：" & QQ号码 & "  取消查询"
        Else

            Label1.Text = "目标：" & QQ号码 & "  开启网页提取模式"
            ' QQ号码 is the value S_查询 stored during the lookup. With the box text "12345abc" it
            ' would read 12345, and the message box repeats this label text.
            Label1.Text = "目标：" & QQ号码 & "  查询完毕"
            MessageBox.Show(Label1.Text)
        End If

    End Sub

    Public Sub 启动异步操作()
        ' RunWorkerAsync throws InvalidOperationException while the worker is still running, so a
        ' second click only shows the wait message and the lookup in progress continues.
        If BackgroundWorker1.IsBusy Then
            MessageBox.Show("正在查询，请稍后。。。")
            Exit Sub
        Else
            ' This Shared property switches off the cross-thread check for every control in the
            ' process, not only this one, which lets the worker thread touch controls during S_查询.
            CheckForIllegalCrossThreadCalls = False
            ' The text is read here on the UI thread and passed as the worker's argument, so
            ' DoWork gets the input as it was at the click, even if the user edits the box later.
            BackgroundWorker1.RunWorkerAsync(QQ录入.Text)
        End If
    End Sub

#End Region

End Class
