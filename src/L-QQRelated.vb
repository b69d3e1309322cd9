Imports System.Net

Public Class L_QQ相关

    Public Function 获取QQ是否在线(ByVal qqNo As String) As Boolean
        Dim hr As HttpWebRequest = CType(WebRequest.Create( _
          "http://wpa.qq.com/pa?p=1:" & qqNo & ":3"), HttpWebRequest)
        hr.Timeout = 30000
        hr.Headers.Set("Pragma", "no-cache")
        Using hres As WebResponse = hr.GetResponse()
            ' The account counts as online only when the final address after any redirect ends with
            ' the online image name.
            Return hres.ResponseUri.PathAndQuery.EndsWith("rtx_online.gif")
        End Using

    End Function
    Dim D() As Byte


    Public Structure QQ信息
        ''' <summary>
        ''' 存放QQ号码
        ''' </summary>
        Dim 号码 As Long
        ''' <summary>
        ''' QQ昵称
        ''' </summary>
        Dim 昵称 As String
        ''' <summary>
        ''' 是否在线
        ''' </summary>
        Dim 在线 As Boolean
    End Structure
    Dim List2 As New ListBox
        Dim List1 As New ListBox
    Private Function 提取QQ号码(ByVal Dzhi As Integer) As Long

        ' The account number is stored little-endian at offsets 7 to 10. Bytes 01 02 03 04 become
        ' "&H04030201", read as unsigned.
        Return CLng("&H" & Hex(D(Dzhi + 10)).PadLeft(2, "0"c) & Hex(D(Dzhi + 9)).PadLeft(2, "0"c) & Hex(D(Dzhi + 8)).PadLeft(2, "0"c) & Hex(D(Dzhi + 7)).PadLeft(2, "0"c))
    End Function
    Private Function 提取QQ昵称(ByVal Dzhi As Integer) As String

        Dim i, k As Short
        Dim R() As Byte


        k = D(Dzhi + 18)
        ' A length outside 1 to 14 yields an empty nickname.
        If k < 1 Or k > 14 Then Return ""  '昵称不大于14个字节

        ReDim R(k - 1)
        For i = 0 To k - 1
            ' Each nickname byte is XORed with 255 minus its length; for a length of 5 the key is
            ' 250.
            R(i) = D(Dzhi + i + 22) Xor (255 - k)
        Next

        Return System.Text.Encoding.Default.GetString(R)

    End Function
    Public Function 获取QQ昵称(ByVal dizhi) As QQ信息()
        Dim 返回() As QQ信息
        Me.List1.Items.Clear()
        Me.List2.Items.Clear()
        Dim i, j As Integer
        Dim 号码 As Long, 昵称 As String
        Dim hFile As Integer = FreeFile()

        If My.Computer.FileSystem.FileExists(dizhi & "\user.db") Then
            FileOpen(hFile, dizhi & "\user.db", OpenMode.Binary)
            ReDim D(LOF(hFile) - 1)
            FileGet(hFile, D)
            FileClose(hFile)

            For i = 0 To D.Length - 1


                ' Stops once fewer than 21 bytes remain, so the marker check stays inside the
                ' array.
                If UBound(D) < i + 20 Then Exit For
                If D(i) = 169 And D(i + 1) = 181 And D(i + 2) = 178 And D(i + 3) = 4 Then

                    号码 = 提取QQ号码(i)
                    昵称 = 提取QQ昵称(i)

                    List1.Items.Add(号码)
                    List2.Items.Add(昵称)
                End If
            Next

            ' With no records this gives an empty array. A missing file returns Nothing.
            ReDim 返回(List1.Items.Count - 1)
            For j = 0 To List1.Items.Count - 1


                返回(j).号码 = List1.Items(j)
                返回(j).昵称 = List2.Items.Item(j).ToString

            Next
            Return 返回


        End If
    End Function




End Class
