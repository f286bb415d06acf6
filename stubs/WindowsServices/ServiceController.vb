' Stand-in for the service control manager's System.ServiceProcess.ServiceController: Start
' launches the registered start command of the service, detached, and WaitForStatus polls its port
' (see ServiceRegistry.vb): a service here is running or stopped, never paused, so Continue has
' nothing to do.
Namespace System.ServiceProcess

    Public Enum ServiceControllerStatus
        Stopped = 1
        Running = 4
        Paused = 7
    End Enum

    Public Class TimeoutException
        Inherits SystemException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ServiceController
        Public Property ServiceName As String

        Private Function Registered() As ServiceRegistry.Service
            Dim service As ServiceRegistry.Service = ServiceRegistry.Find(ServiceName)
            If service Is Nothing Then Throw New InvalidOperationException("Service " & ServiceName & " was not found on computer '.'.")
            Return service
        End Function

        ''' <summary>Runs the start command in a session of its own, so that the service outlives the caller.</summary>
        Public Sub Start()
            Dim service As ServiceRegistry.Service = Registered()
            Dim shell As New Diagnostics.ProcessStartInfo("setsid", "/bin/sh -c """ & service.StartCommand.Replace("""", "\""") & " > /dev/null 2>&1 < /dev/null &""")
            shell.UseShellExecute = False
            Diagnostics.Process.Start(shell).WaitForExit()
        End Sub

        Public Sub [Continue]()
            Registered()
        End Sub

        Public Sub WaitForStatus(ByVal desiredStatus As ServiceControllerStatus, ByVal timeout As TimeSpan)
            Dim service As ServiceRegistry.Service = Registered()
            Dim deadline As Date = Date.UtcNow + timeout
            Do Until ServiceRegistry.IsRunning(service) = (desiredStatus = ServiceControllerStatus.Running)
                If Date.UtcNow > deadline Then Throw New TimeoutException("Time out has expired and the operation has not been completed.")
                Threading.Thread.Sleep(200)
            Loop
        End Sub
    End Class
End Namespace
