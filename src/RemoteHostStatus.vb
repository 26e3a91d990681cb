Public Structure RemoteHostStatus
    'Structure to hold host status
    Public Index As Integer
    Public HostName As String
    Public IPAddress As String
    ''' <summary>
    ''' Ping is text, so parse it before any numeric comparison.
    ''' </summary>
    Public Ping As String
End Structure
