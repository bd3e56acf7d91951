''' <summary>
''' frmMain's jobs, each run through its own code as the program joins it, against the gateway
''' stand-in on /dev/ttyUSB90 (see MainHarness).
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub InitCom_ReadsTheInfoAndEveryChannel_CloseComClosesThePort()
        Using h As New MainHarness
            h.OpenCom()
            Assert.True(h.Main.MySerialPort.IsOpen)
            Assert.True(MainHarness.WaitFor(Function() h.Main.tbBaseID.Text <> ""))
            Assert.Equal("FF800000", h.Main.tbBaseID.Text)
            Assert.True(h.Main.btReadAll.Enabled)
            h.Main.CloseComToolStripMenuItem.PerformClick()
            Assert.False(h.Main.MySerialPort.IsOpen)
            Assert.False(h.Main.btReadAll.Enabled)
        End Using
    End Sub

End Class
