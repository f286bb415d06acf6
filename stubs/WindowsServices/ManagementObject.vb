' Stand-in for WMI's System.Management.ManagementObject, as far as the SQL Server ComputerManagement
' provider's SqlService class is asked for here: its "State" is 4 (running) when the registered
' service answers on its port and 1 (stopped) when it does not; Nothing for a service that is not
' registered (see ServiceRegistry.vb).
Namespace System.Management

    Public Class ObjectGetOptions
    End Class

    Public Class ManagementObject
        Private ReadOnly m_serviceName As String

        ''' <param name="path">A WMI object path such as SqlService.ServiceName='MSSQL$SQLEXPRESS',SQLServiceType=1</param>
        Public Sub New(ByVal scope As String, ByVal path As String, ByVal options As ObjectGetOptions)
            Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(path, "ServiceName='([^']*)'")
            If m.Success Then m_serviceName = m.Groups(1).Value
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim service As ServiceProcess.ServiceRegistry.Service = ServiceProcess.ServiceRegistry.Find(m_serviceName)
                If service Is Nothing OrElse propertyName <> "State" Then Return Nothing
                Return If(ServiceProcess.ServiceRegistry.IsRunning(service), 4UI, 1UI)
            End Get
        End Property
    End Class
End Namespace
