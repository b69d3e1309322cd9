Namespace WELVOTIA.模块

    ''' <summary>
    ''' 网络：读取网页，并从网页代码里截取一段。
    ''' </summary>
    Public Module 网络

        ''' <summary>
        ''' The page's text, decoded as GB2312 unless an encoding is given. A failed request throws.
        ''' </summary>
        Public Function 获取网页代码(ByVal 地址 As String, Optional ByVal 编码 As System.Text.Encoding = Nothing) As String
            If 编码 Is Nothing Then 编码 = System.Text.Encoding.GetEncoding("GB2312")
            Using 客户端 As New System.Net.WebClient
                Return 编码.GetString(客户端.DownloadData(地址))
            End Using
        End Function

        ''' <summary>
        ''' The text between the first 开始 and the next 结束, markers left out. 错误：字符串_前 when 开始 is
        ''' missing, 错误：字符串_后 when no 结束 follows it.
        ''' </summary>
        Public Function 获取指定段中的字符串(ByVal 文本 As String, ByVal 开始 As String, ByVal 结束 As String, ByVal 去空白 As Boolean) As String
            Dim 前 As Integer = InStr(文本, 开始)
            If 前 = 0 Then Return "错误：字符串_前"
            Return 截取(文本, 前 + Len(开始), 结束, 0, 去空白)
        End Function

        ''' <summary>
        ''' The value after the LAST 开始: it begins 修正 characters after the marker (1: right after it)
        ''' and runs to the next 结束, less 尾修正 characters. 错误：字符串_前 when 开始 is missing.
        ''' </summary>
        Public Function 读取网内(ByVal 文本 As String, ByVal 开始 As String, ByVal 结束 As String, ByVal 修正 As Integer, ByVal 尾修正 As Integer, ByVal 去空白 As Boolean) As String
            Dim 前 As Integer = InStrRev(文本, 开始)
            If 前 = 0 Then Return "错误：字符串_前"
            Return 截取(文本, 前 + Len(开始) + 修正 - 1, 结束, 尾修正, 去空白)
        End Function

        ''' <summary>
        ''' From position 起点 to the next 结束. With 去空白, spaces, tabs and line breaks are taken out.
        ''' </summary>
        Private Function 截取(ByVal 文本 As String, ByVal 起点 As Integer, ByVal 结束 As String, ByVal 尾修正 As Integer, ByVal 去空白 As Boolean) As String
            Dim 后 As Integer = InStr(起点, 文本, 结束)
            If 后 = 0 Then Return "错误：字符串_后"
            Dim 段 As String = Mid(文本, 起点, 后 - 起点 - 尾修正)
            If 去空白 Then 段 = System.Text.RegularExpressions.Regex.Replace(段, "[ \t\r\n]", "")
            Return 段
        End Function

        ''' <summary>
        ''' The text without a &lt;![CDATA[ … ]]&gt; wrapper.
        ''' </summary>
        Public Function 修正CDATA(ByVal 文本 As String) As String
            If 文本.StartsWith("<![CDATA[") AndAlso 文本.EndsWith("]]>") Then Return 文本.Substring(9, 文本.Length - 12)
            Return 文本
        End Function

        ''' <summary>
        ''' The name of the member of 类型 whose number 文本 holds; Nothing when 文本 is no number or no
        ''' member has it.
        ''' </summary>
        Public Function 枚举名(ByVal 类型 As Type, ByVal 文本 As String) As String
            If Not IsNumeric(文本) Then Return Nothing
            Return [Enum].GetName(类型, CInt(文本))
        End Function

        ''' <summary>
        ''' Empties every TextBox that sits in a container of 控件 (its tab pages and group boxes). A
        ''' TextBox placed on 控件 itself, such as the number box, keeps its text.
        ''' </summary>
        Public Sub 初始化控件(ByVal 控件 As Control)
            For Each 子控件 As Control In 控件.Controls
                For Each 文本框 As TextBox In 子控件.Controls.OfType(Of TextBox)()
                    文本框.Text = ""
                Next
                初始化控件(子控件)
            Next
        End Sub

    End Module

End Namespace
