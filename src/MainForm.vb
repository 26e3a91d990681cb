Public Class MainForm

    ' The program's hosts, in the order of the ValreViaHosts setting; the hosts monitor's rows follow it.
    Public ValreViaHosts As String() = My.Settings.ValreViaHosts.Split(","c).Select(Function(name) name.Trim()).ToArray()
    ' The priority host, as the hosts monitor sets it, and its labs address.
    Public ValreViaHostName As String
    Public ValreViaLabsURL As String

    Private Sub OpenHostsMonitor_Click(sender As Object, e As EventArgs) Handles OpenHostsMonitor.Click

        ResolvedHostsMonitor.Show()

    End Sub

    Private Sub OpenDDM_Click(sender As Object, e As EventArgs) Handles OpenDDM.Click

        DDM_SFP_Form.Show()

    End Sub

    ' Resolves and pings every host, in order, and lists them on the hosts monitor, one row a host.
    Public Sub CheckHosts()

        ResolvedHostsMonitor.StatusGrid.Rows.Clear()
        For index = 0 To ValreViaHosts.Length - 1
            Dim host As New RemoteHostStatus With {.Index = index, .HostName = ValreViaHosts(index)}
            Dim status = CheckHost(host)
            ResolvedHostsMonitor.StatusGrid.Rows.Add(host.HostName, host.IPAddress, host.Ping, status)
        Next

    End Sub

    ' Pings the priority host and shows the outcome on this window.
    Public Sub PingTestForHost(hostName As String)

        Dim host As New RemoteHostStatus With {.HostName = hostName}
        Dim status = CheckHost(host)
        PriorityHostStatus.Text = "Priority host " & ValreViaHostName & " (" & ValreViaLabsURL & "): " & status &
            If(host.Ping Is Nothing, "", ", " & host.Ping & " ms")

    End Sub

    ' Fills the host's IPAddress and Ping (round-trip time in ms); returns the ping's outcome,
    ' or why the name did not resolve or the ping failed.
    Private Function CheckHost(ByRef host As RemoteHostStatus) As String

        Try
            host.IPAddress = Dns.GetHostAddresses(host.HostName)(0).ToString()
            Using pinger As New Ping()
                Dim reply = pinger.Send(host.IPAddress)
                If reply.Status = IPStatus.Success Then host.Ping = reply.RoundtripTime.ToString()
                Return reply.Status.ToString()
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try

    End Function
End Class
