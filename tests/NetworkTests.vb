Public Class NetworkTests

    <Fact>
    Public Sub 读取网内_reads_after_the_last_marker_with_both_offsets()
        Assert.Equal("b", 读取网内("<i>x a</i><i>x b</i>", "<i>", "</i>", 3, 0, True))
        Assert.Equal("12", 读取网内("<i>123</i>", "<i>", "</i>", 1, 1, True))
        Assert.Equal("错误：字符串_前", 读取网内("<i>1</i>", "<b>", "</b>", 1, 0, True))
        Assert.Equal("错误：字符串_后", 读取网内("<i>1", "<i>", "</i>", 1, 0, True))
    End Sub

    <Fact>
    Public Sub 获取指定段中的字符串_reads_after_the_first_marker()
        Assert.Equal("a,b", 获取指定段中的字符串("x{a,b}{c}", "{", "}", True))
        Assert.Equal("错误：字符串_前", 获取指定段中的字符串("x", "{", "}", True))
    End Sub

    <Fact>
    Public Sub White_space_goes_only_when_asked_and_CDATA_loses_its_wrapper()
        Assert.Equal("ab c" & vbCrLf & vbTab & "d", 读取网内("<i>ab c" & vbCrLf & vbTab & "d</i>", "<i>", "</i>", 1, 0, False))
        Assert.Equal("abcd", 读取网内("<i>ab c" & vbCrLf & vbTab & "d</i>", "<i>", "</i>", 1, 0, True))
        Assert.Equal("小明", 修正CDATA("<![CDATA[小明]]>"))
        Assert.Equal("小明", 修正CDATA("小明"))
    End Sub

End Class
