<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the stand-in server (stubs/QQServer) once, on a free port, and makes it the proxy of every
''' request of this process, as http_proxy does for the program.
''' </summary>
Friend Module StandIn

    Private 端口 As Integer

    Friend Sub 启动()
        If 端口 <> 0 Then Return
        Dim 探 As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        探.Start()
        端口 = DirectCast(探.LocalEndpoint, Net.IPEndPoint).Port
        探.Stop()
        QQServer.Server.启动(端口)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & 端口)
    End Sub

    ''' <summary>
    ''' A list's rows, each row's cells joined by commas and the rows by "|".
    ''' </summary>
    Friend Function 行(ByVal 列表 As ListView) As String
        Return String.Join("|", From 项 As ListViewItem In 列表.Items Select String.Join(",", From 格 As ListViewItem.ListViewSubItem In 项.SubItems Select 格.Text))
    End Function

End Module
