' Part of the stand-ins for WMI and the service control manager: the services that this machine
' "has". The registration is a small text file, one service a line: name, host:port, start command
' (the rest of the line, run from the current folder). Its path is $SERVICE_REGISTRY, else
' stubs/services.txt under the current folder. A service is running when its port answers.
Namespace System.ServiceProcess

    Friend Class ServiceRegistry

        Friend Class Service
            Friend Host As String
            Friend Port As Integer
            Friend StartCommand As String
        End Class

        ''' <summary>The registered service of that name, or Nothing.</summary>
        Friend Shared Function Find(ByVal name As String) As Service
            Dim file As String = Environment.GetEnvironmentVariable("SERVICE_REGISTRY")
            If String.IsNullOrEmpty(file) Then file = IO.Path.Combine("stubs", "services.txt")
            If Not IO.File.Exists(file) Then Return Nothing
            For Each line As String In IO.File.ReadAllLines(file)
                Dim parts() As String = line.Trim().Split(New Char() {" "c}, 3, StringSplitOptions.RemoveEmptyEntries)
                If parts.Length = 3 AndAlso String.Equals(parts(0), name, StringComparison.OrdinalIgnoreCase) Then
                    Dim address() As String = parts(1).Split(":"c)
                    Return New Service With {.Host = address(0), .Port = CInt(address(1)), .StartCommand = parts(2)}
                End If
            Next
            Return Nothing
        End Function

        Friend Shared Function IsRunning(ByVal service As Service) As Boolean
            Try
                Using client As New Net.Sockets.TcpClient()
                    client.Connect(service.Host, service.Port)
                    Return True
                End Using
            Catch ex As Net.Sockets.SocketException
                Return False
            End Try
        End Function
    End Class
End Namespace
