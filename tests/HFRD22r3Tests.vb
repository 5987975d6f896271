''' <summary>
''' The HFRD 22-3 panel with the DS1863 lookup-table dialog, and the HFRD 22-8 configuration,
''' against the stand-in.
''' </summary>
Public Class HFRD22r3Tests
    ''' <summary>
    ''' DS1863Setting's My.Forms default instance, the dialog that Button5 and Button6 open.
    ''' </summary>
    Private Shared ReadOnly Property Dialog As DS1863Setting
        Get
            Return Global.MOGPON.My.MyProject.Forms.DS1863Setting
        End Get
    End Property

    ''' <summary>Writes bytes (hex) from addr on through the panel's memory write.</summary>
    Private Shared Sub WriteMemory(ByVal table As Integer, ByVal addr As Integer, ByVal ParamArray data() As String)
        ' Works like the 22-2 helper, but on the second panel's controls; MemCom2's index picks
        ' the table.
        Run(Sub()
                Main.MemCom2.SelectedIndex = table
                For i As Integer = 0 To data.Length - 1
                    Main.ByteAdd2.Text = Hex(addr + i)
                    Main.ByteData2.Text = data(i)
                    Main.cmdWrByte2.PerformClick()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorsAndSettingsInForceInEachUnit()
        LinkTests.Configure("22-3")
        ' 25.5 C: entry 16 (90h) of the APC table in 4 C steps, entry 32 (A0h) of modulation in 2 C.
        WriteMemory(5, &H90, "2A")
        ' (25.5 + 40) / 4 = 16.4 falls to entry 16, and (25.5 + 40) / 2 = 32.75 to entry 32.
        WriteMemory(4, &HA0, "3B")
        ' 198Fh, so that the masking shows in the low byte.
        WriteMemory(0, &H60, "19", "8F", "7D", "00", "40", "00")
        Pump(400)
        ' MonToDec2 keeps bits 1 to 7 of the lower byte: 198Fh reads as 198Eh.
        Run(Sub()
                ' Hex view: the monitors as read, and the APC and modulation settings in force at
                ' 25.5 C.
                Assert.Equal({"198Eh", "7D00h", "4000h", "2Ah", "3Bh"}, {Main.DS1863Temp.Text, Main.DS1863Supply.Text, Main.DS1863Bias.Text, Main.APCS.Text, Main.MODS.Text})
                Main.DS1863Units.SelectedIndex = 1
                ' Units and resistances both go to decimal; the wait lets the panel redraw before
                ' the check.
                Main.Resistance2.SelectedIndex = 1
            End Sub)
        Pump(400)
        Run(Sub()
                ' 198Eh is 6542, 2Ah is 42 and 3Bh is 59.
                Assert.Equal({"6542", "32000", "42", "59"}, {Main.DS1863Temp.Text, Main.DS1863Supply.Text, Main.APCS.Text, Main.MODS.Text})
                Main.DS1863Units.SelectedIndex = 2
            End Sub)
        Pump(400)
        ' 6542 / 256 = 25.5547, shown as 25.555; supply and bias scale as on the 22-2 panel.
        Run(Sub() Assert.Equal({"25.555", "3.200", "0.625"}, {Main.DS1863Temp.Text, Main.DS1863Supply.Text, Main.DS1863Bias.Text}))
    End Sub

    <Fact>
    Public Sub MemoryReadWriteReachesEachTable()
        LinkTests.Configure("22-3")
        ' Six tables, each with a different byte (20h to 25h) at 80h.
        For table As Integer = 0 To 5
            WriteMemory(table, &H80, "2" & table)
        Next
        For t As Integer = 0 To 5
            Dim table As Integer = t
            Run(Sub()
                    Main.MemCom2.SelectedIndex = table
                    Main.ByteAdd2.Text = "80"
                    Main.cmdRdByte2.PerformClick()
                    Assert.Equal("2" & table, Main.ByteData2.Text)
                End Sub)
        Next
        ' The range for the last chosen table, Table 05: 36 entries, 80h to A3h.
        Run(Sub() Assert.Equal("80h - A3h", Main.AddSpace2.Text))
        ' A byte written in Table 05 at 80h is the APC table's first entry.
        Run(Sub() Main.Button6.PerformClick())
        ' Button6 opens the dialog on the APC table, whose first entry is Table 05 at 80h.
        Run(Sub() Assert.EndsWith(vbTab & "25h", Dialog.values.Items(0)))
    End Sub

    <Fact>
    Public Sub DialogEditsTheApcTableInFourDegreeSteps()
        LinkTests.Configure("22-3")
        Run(Sub() Main.Button6.PerformClick())
        Run(Sub()
                ' UpdateT is off while the dialog is open.
                Assert.False(Main.UpdateT.Enabled)
                Dialog.ComboBox1.SelectedIndex = 1
                ' 36 rows in 4-C steps: row 35 is -40 + 35 x 4 = 100 C at 80h + 35 = A3h (163);
                ' the last column is the value.
                Assert.Equal(36, Dialog.values.Items.Count)
                Assert.Equal("   100C" & vbTab & " 163" & vbTab & " 0", Dialog.values.Items(35))
                Dialog.ComboBox1.SelectedIndex = 0
                Assert.Equal("   100C" & vbTab & "A3h" & vbTab & "0h", Dialog.values.Items(35))
                ' The input checks.
                Dialog.EQCAL.PerformClick()
                Assert.Equal("No Items Are Selected", Dialog.CALVAL.Items(0))
                Dialog.values.SetSelected(10, True)
                Dialog.values.SetSelected(35, True)
                Dialog.EQCAL.PerformClick()
                Assert.Equal("No Input Values Provided", Dialog.CALVAL.Items(0))
                Dialog.BVAL.Text = "x"
                ' Text that is not a number is cleared.
                Assert.Equal("", Dialog.BVAL.Text)
                ' Linear 20 + 3 T at rows 10 (0 C) and 35 (100 C, clamped and highlighted).
                Dialog.AVAL.Text = "20"
                Dialog.BVAL.Text = "3"
                ' Row 10 (0 C) gives 20 = 14h; row 35 gives 20 + 300 = 320, which is clamped to
                ' 255 and highlighted as CALVAL row 1.
                Dialog.EQCAL.PerformClick()
            End Sub)
        Assert.Contains("forced within the range", Assert.Single(Messages))
        Run(Sub()
                Assert.Equal({" 0" & vbTab & " 20" & vbTab & "14h", " 100" & vbTab & " 255" & vbTab & "FFh"}, Dialog.CALVAL.Items.Cast(Of String)())
                Assert.Equal({1}, Dialog.CALVAL.SelectedIndices.Cast(Of Integer)())
                Dialog.EQFILL.PerformClick()
                ' Fill writes 14h to row 10, at address 8Ah.
                Assert.Equal("   0C" & vbTab & "8Ah" & vbTab & "14h", Dialog.values.Items(10))
                ' 7Fh = 5 picks Table 05 for the check.
                Main.Writebyte(RD22r3, &H7F, 5)
                Assert.Equal(CByte(&HFF), Main.Readbyte(RD22r3, &HA3))
                ' Single value in decimal, then in hex, to every entry.
                Dialog.Button1.PerformClick()
                Dialog.RadioButton2.Checked = True
                Dialog.TextBox1.Text = "300"
                ' In decimal, 300 is cut to 255 as it is typed.
                Assert.Equal("255", Dialog.TextBox1.Text)
                Dialog.Button2.PerformClick()
                Assert.EndsWith(vbTab & "FFh", Dialog.values.Items(0))
                Dialog.RadioButton1.Checked = True
                Dialog.TextBox1.Text = "5A"
                Dialog.Button3.PerformClick()
                ' Hex 5A, written to all 36 entries.
                Dialog.Button2.PerformClick()
                Main.Writebyte(RD22r3, &H7F, 5)
                Assert.Equal(Enumerable.Repeat(CByte(&H5A), 36), Main.readpacket(RD22r3, &H80, 36))
                Dialog.Close()
                Assert.True(Main.UpdateT.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub DialogEditsTheModulationTableWithHigherOrders()
        LinkTests.Configure("22-3")
        ' Button5 opens the dialog on the modulation table, with 72 rows.
        Run(Sub() Main.Button5.PerformClick())
        Run(Sub()
                Assert.Equal(72, Dialog.values.Items.Count)
                Assert.StartsWith("   102C" & vbTab & "C7h", Dialog.values.Items(71))
                Dialog.values.SetSelected(10, True)
                ' Rows 10 and 30 are -20 C and 20 C.
                Dialog.values.SetSelected(30, True)
                Dialog.AVAL.Text = "1"
                Dialog.BVAL.Text = "1"
                Dialog.CVAL.Text = "0"
                ' Third order 1 + T + D T^3 and fourth order adding E T^4, at -20 C (clamped) and 20 C.
                Dialog.ComboBox2.SelectedIndex = 3
                ' Third order shows D only.
                Assert.True(Dialog.DVAL.Visible And Not Dialog.EVAL.Visible)
                Dialog.DVAL.Text = "0.01"
                ' At 20 C, 1 + 20 + 0 + 0.01 x 8000 = 101; at -20 C, 1 - 20 - 80 = -99, clamped to
                ' 0.
                Dialog.EQCAL.PerformClick()
                Assert.Equal({"-20" & vbTab & " 0", " 20" & vbTab & " 101"}, Dialog.CALVAL.Items.Cast(Of String)().Select(Function(x) x.Substring(0, x.LastIndexOf(vbTab))))
                Dialog.ComboBox2.SelectedIndex = 4
                Assert.True(Dialog.EVAL.Visible)
                Dialog.EVAL.Text = "0.0001"
                ' E adds 0.0001 x 160000 = 16 at both temperatures: 117 at 20 C, and -83, clamped
                ' to 0, at -20 C.
                Dialog.EQCAL.PerformClick()
                Assert.Equal({"-20" & vbTab & " 0", " 20" & vbTab & " 117"}, Dialog.CALVAL.Items.Cast(Of String)().Select(Function(x) x.Substring(0, x.LastIndexOf(vbTab))))
                Dialog.EQFILL.PerformClick()
                Main.Writebyte(RD22r3, &H7F, 4)
                ' 8Ah is row 10; entry 1 is row 11, which stays untouched, and entry 20 is row 30.
                Dim entries() As Byte = Main.readpacket(RD22r3, &H8A, 21)
                Assert.Equal(New Byte() {0, 0, 117}, {entries(0), entries(1), entries(20)})
            End Sub)
        ' Each CAL clamped the -20 C row, and those clamps are all the messages.
        Assert.All(Messages, Sub(m) Assert.Contains("forced within the range", m))
        ' A new selection, or a CAL that fails on the blank D, leaves Fill off.
        Run(Sub()
                ' Row 30 stays selected, so this CAL works on rows 10 and 30 again.
                Dialog.values.SetSelected(30, True)
                Dialog.EQCAL.PerformClick()
                Dialog.values.SetSelected(31, True)
                ' Adding row 31 after CAL turns Fill off.
                Assert.False(Dialog.EQFILL.Enabled)
                Dialog.EQCAL.PerformClick()
                Dialog.DVAL.Text = ""
                Dialog.EQCAL.PerformClick()
                ' A blank D makes CAL fail, which also leaves Fill off.
                Assert.False(Dialog.EQFILL.Enabled)
            End Sub)
        ' Only the failed CAL reports in this block.
        Assert.Contains("DS1863Setting failed", Assert.Single(Messages))
    End Sub

    <Fact>
    Public Sub HFRD22r8ChoicesLandInTheirRegisters()
        LinkTests.Configure("22-8")
        Run(Sub()
                ' Index 1 of MAX3882PLL lands as 1 in register 3 and index 3 of BurstEnable as 3
                ' in register 5; the other registers stay 0.
                Main.MAX3882PLL.SelectedIndex = 1
                Main.BurstEnable.SelectedIndex = 3
                Assert.Equal(New Byte() {0, 0, 0, 1, 0, 3}, Main.readpacket(RD22r8, 0, 6))
                For Each register As Integer In {0, 1, 2, 4}
                    Main.Writebyte(RD22r8, register, 9)
                Next
                ' Preset clears registers 0 to 5, including the four just set to 9, and returns
                ' MAX3892PCLK to its first choice.
                Main.Preset.PerformClick()
                Assert.Equal(New Byte(5) {}, Main.readpacket(RD22r8, 0, 6))
                Assert.Equal(0, Main.MAX3892PCLK.SelectedIndex)
            End Sub)
    End Sub
End Class
