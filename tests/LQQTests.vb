Public Class LQQTests

    ''' <summary>
    ''' A user.db record: the marker A9 B5 B2 04, the number little-endian at 7, the nickname's length
    ''' at 18 and its bytes from 22, each XORed with 255 minus the length.
    ''' </summary>
    Private Shared Function 记录(ByVal 号码 As UInteger, ByVal 昵称 As String) As Byte()
        Dim 名() As Byte = Text.Encoding.Default.GetBytes(昵称)
        Dim 字节(21 + 名.Length) As Byte
        字节(0) = 169 : 字节(1) = 181 : 字节(2) = 178 : 字节(3) = 4
        BitConverter.GetBytes(号码).CopyTo(字节, 7)
        字节(18) = CByte(名.Length)
        For i As Integer = 0 To 名.Length - 1
            字节(22 + i) = 名(i) Xor CByte(255 - 名.Length)
        Next
        Return 字节
    End Function

    <Fact>
    Public Sub 获取QQ昵称_reads_the_records_of_user_db_and_gives_Nothing_without_one()
        Dim 目录 As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(目录)
        Assert.Null(New L_QQ相关().获取QQ昵称(目录))
        IO.File.WriteAllBytes(IO.Path.Combine(目录, "user.db"), 记录(12345678, "小明").Concat(记录(87654321, "Tom")).Concat(记录(3123456789UI, "Amy")).Concat(New Byte(7) {}).ToArray())
        Dim 信息() As L_QQ相关.QQ信息 = New L_QQ相关().获取QQ昵称(目录)
        Assert.Equal({"12345678 小明", "87654321 Tom", "3123456789 Amy"}, 信息.Select(Function(x) x.号码 & " " & x.昵称))
    End Sub

    <Fact>
    Public Sub 获取QQ是否在线_follows_the_redirect_to_the_online_picture()
        StandIn.启动()
        Assert.True(New L_QQ相关().获取QQ是否在线("10001"))
        Assert.False(New L_QQ相关().获取QQ是否在线("10002"))
        Assert.False(New L_QQ相关().获取QQ是否在线("55555"))
    End Sub

End Class
