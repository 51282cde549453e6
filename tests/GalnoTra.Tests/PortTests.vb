Public Class PortTests

    <Fact>
    Public Sub P6_AutoConfigureListsScriptsAndRunSendsTheSelectedOneForThePort()
        ConnectSimulator()
        Run(Sub(f)
                f.SelectedReceiverPort = "COM2"
                f.GoToUC(f.ucPortsPort)
                Click(f.ucPortsPort.lblAutoConf)
            End Sub)
        Assert.True(Run(Function(f) f.ucPortsPortAuto.boxScripts.Items.Count) >= 3)
        Assert.StartsWith("UNLOGALL COM2" & vbLf & "LOG COM2 RTCM1004 ONTIME 1", Run(Function(f) f.ucPortsPortAuto.rtbScript.Text))

        Run(Sub(f) Pick(f.ucPortsPortAuto.boxScripts, "Send CMR+ corrections (base station)"))
        ClearStream()
        Run(Sub(f) Click(f.ucPortsPortAuto.btnRun))
        Assert.Equal({"pc>rcvr: UNLOGALL COM2", "pc>rcvr: LOG COM2 CMROBS ONTIME 1", "pc>rcvr: LOG COM2 CMRPLUS ONTIME 1", "pc>rcvr: INTERFACEMODE COM2 WELTEREX CMR OFF"}, Stream())
        Assert.True(Run(Function(f) f.ucPortsPortAuto.lblSent.Visible))
    End Sub

    <Fact>
    Public Sub P7_StopLoggingFromPortsSendsUnlogall()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblPorts)
                Click(f.ucPorts.lblUnlogall)
            End Sub)
        ClearStream()
        Run(Sub(f) Click(f.ucPortsUnlogall.btnUnlogall))
        Assert.Equal({"pc>rcvr: unlogall"}, Stream())
    End Sub
End Class
