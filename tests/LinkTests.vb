''' <summary>
''' Initialize / Test Communication, Configure, the status LEDs, the outputs, the supply monitors
''' and the bus members, each from the program's start against the board stand-in.
''' </summary>
Public Class LinkTests
    ''' <summary>Starts the stand-in, presses Initialize and configures the listed board.</summary>
    Friend Shared Sub Configure(ByVal name As String, ByVal ParamArray presets() As String)
        StartBoard(name, presets)
        Run(Sub()
                ' A dialog that an earlier test left open is closed first.
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Main).ToList()
                    dialog.Close()
                Next
                Main.InitPCB.PerformClick()
                Main.List1.SelectedItem = "HFRD " & name
                Main.ConfigB.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub InitializeListsTheBoardsThatAnswer()
        StartBoard("22-2")
        Run(Sub() Main.InitPCB.PerformClick())
        Run(Sub()
                Assert.Equal({"HFRD 22-2"}, Main.List1.Items.Cast(Of String)())
                Assert.True(Main.USBOK.Visible And Main.ConfigB.Enabled)
            End Sub)
        StartBoard("22-8")
        Run(Sub() Main.InitPCB.PerformClick())
        Run(Sub() Assert.Equal({"HFRD 22-1", "HFRD 22-8"}, Main.List1.Items.Cast(Of String)()))
        StopBoard()
        Run(Sub() Main.InitPCB.PerformClick())
        Assert.Contains("No evaluation board answers", Assert.Single(Messages))
        Run(Sub()
                Assert.Empty(Main.List1.Items)
                Assert.False(Main.USBOK.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConfigureShowsTheChosenPanelOnly()
        StartBoard("22-8")
        Run(Sub()
                Main.InitPCB.PerformClick()
                ' Configure refuses when no board is highlighted, and Timer1 stays off.
                Main.ConfigB.PerformClick()
            End Sub)
        Assert.Contains("Highlight a board", Assert.Single(Messages))
        Run(Sub() Assert.False(Main.Timer1.Enabled))
        Configure("22-8")
        Run(Sub()
                Assert.True(Main.HFRD22r8.Visible)
                Assert.False(Main.HFRD22r1.Visible Or Main.HFRD22r2.Visible Or Main.HFRD22r3.Visible)
                Assert.True(Main.Timer1.Enabled And Main.UpdateT.Enabled)
                Assert.True(Main.Panel1.Visible And Main._Label31_0.Visible And Main.Label35.Visible And Main.Label36.Visible And Main._Label31_1.Visible)
                ' The 22-8's device answers for HFRD 22-1 as well.
                Main.List1.SelectedItem = "HFRD 22-1"
                Main.ConfigB.PerformClick()
                ' Configuring 22-1 on the same link hides Panel1 again.
                Assert.False(Main.Panel1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub StatusLedsFollowTheInputPins()
        Configure("22-1", "porta=80", "portb=02")
        ' The wait lets Timer1 poll the ports.
        Pump(700)
        Run(Sub() Assert.True(Main.RXLOS.Visible And Main.MPOK.Visible And Not Main.TXFAIL.Visible))
        Configure("22-1")
        Pump(700)
        Run(Sub() Assert.False(Main.RXLOS.Visible Or Main.MPOK.Visible))
    End Sub

    <Fact>
    Public Sub TxEnableAndVideoMuteFlipTheirPins()
        Configure("22-1")
        Run(Sub()
                Main.TXENABLE.PerformClick()
                Main.VMUTE.PerformClick()
            End Sub)
        ' Timer1 sets the texts from the pins that it reads back from the stand-in.
        Pump(700)
        Run(Sub() Assert.Equal({"EN", "ON"}, {Main.TXENABLE.Text, Main.VMUTE.Text}))
        ' Only TX enable flips back; the mute latch keeps its state.
        Run(Sub() Main.TXENABLE.PerformClick())
        Pump(700)
        Run(Sub() Assert.Equal({"DIS", "ON"}, {Main.TXENABLE.Text, Main.VMUTE.Text}))
    End Sub

    <Fact>
    Public Sub SupplyMonitorsShowVoltsAndMilliamps()
        ' Words are high byte first: 90h holds 7D00h, 123Fh, 0000h and 0810h; 92h holds 01F4h,
        ' 0000h and FFFFh.
        Configure("22-1", "90:00=7D00123F00000810", "92:00=01F40000FFFF")
        ' Volts are the masked word x 0.0001 (32000 gives 3.200, 1230h = 4656 gives 0.466, 0810h =
        ' 2064 gives 0.206); milliamps are x 0.01 (01F0h = 496 gives 4.960, FFF0h = 65520 gives
        ' 655.200).
        Pump(700)
        ' MonToDec masks the low nibble: 123Fh reads as 1230h, 01F4h as 01F0h.
        Run(Sub() Assert.Equal({"3.200", "0.466", "0.000", "0.206", "4.960", "655.200"},
                               {Main.VVID.Text, Main.VTX.Text, Main.VRX.Text, Main.VPIN.Text, Main.IVID.Text, Main.IRX.Text}))
    End Sub

    <Fact>
    Public Sub BusMembersReadAndWriteTheDevices()
        Configure("22-1")
        Run(Sub()
                ' Timer1 is stopped so that its polling sends no commands between these calls.
                Main.Timer1.Enabled = False
                Main.Writebyte(RD22r1, &H80, &H5A)
                Main.Writebyte(RD22r1, &HC7, &HA5)
                Assert.Equal(CByte(&H5A), Main.Readbyte(RD22r1, &H80))
                ' 72 bytes take two answers: 60, then 12.
                Dim table() As Byte = Main.readpacket(RD22r1, &H80, 72)
                Assert.Equal(72, table.Length)
                ' One byte from each answer: 80h from the first, C7h from the second.
                Assert.Equal(New Byte() {&H5A, &HA5}, {table(0), table(71)})
                Main.Writebyte(RD22r1, &H18, &H77)
                Main.WritePacket(RD22r1, &H10, {1, 2, 3, 4, 5, 6, 7, 8, 9})
                Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, &H77}, Main.readpacket(RD22r1, &H10, 9))
                Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() Main.Readbyte(&H50, 0))
                Assert.Contains("50h did not acknowledge", ex.Message)
            End Sub)
    End Sub
End Class
