' The forms are the default instances that the program itself uses, opened through its own buttons.
Public Class FormsTests

    <Fact>
    Public Sub MainWindowButtonsOpenBothScreens()
        ' The main window is shown first because PerformClick does nothing on a button that cannot
        ' be selected, and a button on a hidden form cannot be.
        MyProject.Forms.MainForm.Show()
        MyProject.Forms.MainForm.OpenHostsMonitor.PerformClick()
        MyProject.Forms.MainForm.OpenDDM.PerformClick()
        Assert.True(MyProject.Forms.ResolvedHostsMonitor.Visible)
        Assert.True(MyProject.Forms.DDM_SFP_Form.Visible)
    End Sub

    <Fact>
    Public Sub HostsMonitorListsHostsInOrderAndSetsThePriorityHost()
        Dim main = MyProject.Forms.MainForm
        Dim monitor = MyProject.Forms.ResolvedHostsMonitor
        ' A loopback name and a reserved .invalid name, which cannot resolve, give one succeeding
        ' row and one failing row.
        main.ValreViaHosts = {"localhost", "nohost.invalid"}
        main.Show()
        main.OpenHostsMonitor.PerformClick()
        ' Refreshing twice checks that a refresh replaces the rows, since the two-name list
        ' checked below would fail if rows piled up.
        monitor.UpdateHostsStatus.PerformClick()
        monitor.UpdateHostsStatus.PerformClick()

        ' The grid's trailing new-row placeholder holds no host, so it is left out.
        Dim rows = monitor.StatusGrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
        Assert.Equal({"localhost", "nohost.invalid"}, rows.Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.True(Net.IPAddress.IsLoopback(Net.IPAddress.Parse(CStr(rows(0).Cells(1).Value))))
        Assert.True(Integer.Parse(CStr(rows(0).Cells(2).Value)) >= 0)
        Assert.Equal("Success", rows(0).Cells(3).Value)
        ' For the unresolved name, Dns.GetHostAddresses throws before IPAddress is set, so that
        ' cell stays empty and the status holds the exception text.
        Assert.Null(rows(1).Cells(1).Value)
        Assert.NotEqual("Success", rows(1).Cells(3).Value)

        monitor.StatusGrid.CurrentCell = rows(1).Cells(0)
        monitor.SetPriorityHost.PerformClick()
        Assert.Equal("nohost.invalid", main.ValreViaHostName)
        Assert.Equal("https://labs.nohost.invalid", main.ValreViaLabsURL)
        Assert.StartsWith("Priority host nohost.invalid (https://labs.nohost.invalid): ", main.PriorityHostStatus.Text)
        ' With no ping time, PingTestForHost adds no ms suffix, so the text ends with the same
        ' status the grid shows.
        Assert.EndsWith(CStr(rows(1).Cells(3).Value), main.PriorityHostStatus.Text)

        ' Without a current cell, setting the priority host must leave the earlier choice in
        ' place.
        monitor.StatusGrid.CurrentCell = Nothing
        main.ValreViaHostName = "unchanged"
        monitor.SetPriorityHost.PerformClick()
        Assert.Equal("unchanged", main.ValreViaHostName)

        ' A column header clicked while the grid has no current cell selects nothing. Mono's grid raises no
        ' cell click for a header, so the handlers get the event that Windows raises for it.
        For Each handler In {"StatusGrid_CellClick", "StatusGrid_CellContentClick"}
            ' The handlers are private, so reflection calls them, and row index -1 is the column
            ' header.
            GetType(ResolvedHostsMonitor).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(monitor, {monitor.StatusGrid, New DataGridViewCellEventArgs(0, -1)})
        Next
        Assert.Equal(0, monitor.StatusGrid.SelectedRows.Count)
    End Sub

    <Fact>
    Public Sub DDMScreenHoldsItsControlsAndKeepsTXAndRXUnitsApart()
        MyProject.Forms.MainForm.Show()
        MyProject.Forms.MainForm.OpenDDM.PerformClick()
        Dim ddm = MyProject.Forms.DDM_SFP_Form

        Assert.Same(ddm.TabPage1, ddm.GroupBox1.Parent)
        Assert.Equal(22, ddm.GroupBox1.Controls.OfType(Of TextBox).Count())
        Assert.Same(ddm.GroupBox1, ddm.TECCurrentValue.Parent)
        Assert.Equal(28, ddm.GroupBox2.Controls.OfType(Of TextBox).Count())
        Assert.Same(ddm.GroupBox2, ddm.Temperature_HighAlarmValue.Parent)
        Assert.Same(ddm.GroupBox3, ddm.DDMGrid.Parent)
        Assert.Equal({ddm.Field, ddm.Unit, ddm.Value, ddm.AlarmLow, ddm.WarningLow, ddm.WarningHigh, ddm.AlarmHigh},
                     ddm.DDMGrid.Columns.Cast(Of DataGridViewColumn))

        ' Picking an RX unit must not clear the TX unit, so the two choices are kept apart.
        ddm.TXPwrInDBM.Checked = True
        ddm.RXPwrInW.Checked = True
        Assert.True(ddm.TXPwrInDBM.Checked)
    End Sub
End Class
