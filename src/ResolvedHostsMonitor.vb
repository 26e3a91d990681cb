''' <summary>
''' Lets the user refresh host status and pick a preferred host from a grid, while all the state
''' lives on MainForm. Refreshing hands off to MainForm.CheckHosts. Choosing a host reads the
''' current cell's row and stores the matching ValreViaHosts entry as ValreViaHostName. It then
''' builds ValreViaLabsURL by adding a fixed labs prefix and pings that host, so the name must be
''' set first. Either kind of cell click selects the current cell's whole row, so the highlight
''' stays on the row the choice will use.
''' </summary>
Public Class ResolvedHostsMonitor

    Private Sub UpdateHostsStatus_Click(sender As Object, e As EventArgs) Handles UpdateHostsStatus.Click

        MainForm.CheckHosts()

    End Sub

    Private Sub SetPriorityHost_Click(sender As Object, e As EventArgs) Handles SetPriorityHost.Click

        If StatusGrid.CurrentCell Is Nothing Then Exit Sub
        Dim clickIndex = StatusGrid.CurrentCell.RowIndex
        Try
            ' Grid row order must match ValreViaHosts; an out-of-range row throws and is reported
            ' in the message box.
            MainForm.ValreViaHostName = MainForm.ValreViaHosts(clickIndex)
            MainForm.ValreViaLabsURL = "https://labs." + MainForm.ValreViaHostName
            MainForm.PingTestForHost(MainForm.ValreViaHostName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub StatusGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StatusGrid.CellContentClick

        If StatusGrid.CurrentCell Is Nothing Then Exit Sub
        Dim clickIndex = StatusGrid.CurrentCell.RowIndex
        StatusGrid.Rows(clickIndex).Selected = True

    End Sub

    Private Sub StatusGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles StatusGrid.CellClick

        If StatusGrid.CurrentCell Is Nothing Then Exit Sub
        Dim clickIndex = StatusGrid.CurrentCell.RowIndex
        StatusGrid.Rows(clickIndex).Selected = True

    End Sub
End Class
