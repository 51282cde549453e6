Public Class MainWindowTests

    <Fact>
    Public Sub C1_StartShowsBannerPortsAndSavedSpeed()
        Dim items = Run(Function(f) f.boxSerialPort.Items.Cast(Of String).ToList)
        Assert.Equal({"Network", "Simulator"}, items.Skip(items.Count - 2))
        Assert.StartsWith("Configuration Utility for WelteRex GNSS Receivers, Version ", Run(Function(f) f.rtbEvents.Text))
        Assert.Equal("115,200 bps", Run(Function(f) f.boxSerialPortSpeed.Text))
    End Sub

    <Fact>
    Public Sub C2_SimulatorConnectShowsIdentityAndTabsAndDisconnectRemovesThem()
        ConnectSimulator()
        Dim log = Run(Function(f) f.rtbEvents.Text)
        Assert.Contains("Connected to port COM1 on the receiver", log)
        Assert.Contains("Hardware Version: ""simulation""", log)
        Assert.Contains("Receiver Serial # ""BFN12390236""", log)
        Assert.Contains("Firmware Version: ""OEM060210RN0000""", log)
        Assert.Contains("Feature Set: D2LB0G11R (", log)
        Assert.Equal("Simulation", Run(Function(f) f.lblReceiverModel.Text))
        Assert.True(Run(Function(f) f.pbReceiver.Visible))
        Assert.Equal({"Event Log", "Position Status", "Configuration", "Diagnostics", "Wizard"},
                     Run(Function(f) f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray))
        Assert.True(Run(Function(f) f.Panel1.Controls.Contains(f.ucHome)))

        Run(Sub(f) Click(f.btnSerialConnect))
        Assert.Equal(1, Run(Function(f) f.TabControl1.TabPages.Count))
        Assert.Equal("Connect", Run(Function(f) f.btnSerialConnect.Text))
    End Sub

    <Fact>
    Public Sub C9_ScanButtonShowsInNetworkModeOnly()
        Run(Sub(f)
                If f.btnSerialConnect.Text <> "Connect" Then Click(f.btnSerialConnect)
                Pick(f.boxSerialPort, "Network")
            End Sub)
        Assert.True(Run(Function(f) f.btnNetworkScan.Visible AndAlso f.tbHost.Visible))
        Run(Sub(f) Pick(f.boxSerialPort, "Simulator"))
        Assert.False(Run(Function(f) f.btnNetworkScan.Visible))
    End Sub

    <Fact>
    Public Sub C7_RmcSpeedShowsInKilometresPerHour()
        ConnectSimulator()
        Run(Sub(f) Click(f.btnRMCon))
        Assert.Equal("41.5 Km/Hr", Run(Function(f) f.lblStatSpeed.Text))
        Assert.Equal("84.4" & Chr(176) & " (E)", Run(Function(f) f.lblStatHeading.Text))
    End Sub
End Class
