''' <summary>
''' The HFRD 22-2 panel and the lookup-table dialog that it opens, against the stand-in as 22-2.
''' </summary>
Public Class HFRD22r2Tests
    ''' <summary>
    ''' Each access goes through the My.Forms default instance, so every step sees the dialog the
    ''' panel opened, and a fresh one once Close has disposed it.
    ''' </summary>
    Private Shared ReadOnly Property Dialog As TempSetting
        Get
            Return Global.MOGPON.My.MyProject.Forms.TempSetting
        End Get
    End Property

    ''' <summary>Writes bytes (hex) from addr on through the panel's memory write.</summary>
    Private Shared Sub WriteMemory(ByVal table As Integer, ByVal addr As Integer, ByVal ParamArray data() As String)
        Run(Sub()
                Main.MemCom.SelectedIndex = table
                For i As Integer = 0 To data.Length - 1
                    Main.ByteAdd.Text = Hex(addr + i)
                    Main.ByteData.Text = data(i)
                    Main.cmdWrByte.PerformClick()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MonitorsShowInEachUnit()
        LinkTests.Configure("22-2")
        ' Temperature 1980h, supply 7D00h and APD current 4000h, each high byte first, at 60h to
        ' 65h.
        WriteMemory(0, &H60, "19", "80", "7D", "00", "40", "00")
        Run(Sub()
                ' In decimal, 1980h is 6528 and 7D00h is 32000.
                Main.Units.SelectedIndex = 1
                Assert.Equal({"6528", "32000"}, {Main.Temp.Text, Main.Supply.Text})
                ' The scaled view divides the temperature by 256 (6528 / 256 = 25.5) and the
                ' supply by 10000 (3.2); 4000h, a quarter of 65536, reads 0.625.
                Main.Units.SelectedIndex = 2
                Assert.Equal({"25.500", "3.200", "0.625"}, {Main.Temp.Text, Main.Supply.Text, Main.APDC.Text})
                Main.Units.SelectedIndex = 0
                Assert.Equal({"1980h", "7D00h", "4000h"}, {Main.Temp.Text, Main.Supply.Text, Main.APDC.Text})
                ' Left in the scaled view so that the check after the next write reads in degrees.
                Main.Units.SelectedIndex = 2
            End Sub)
        ' E70Fh masks to E700h, which is -6400 as a signed 16-bit value, and -6400 / 256 = -25.0.
        WriteMemory(0, &H60, "E7", "0F")
        Pump(400)
        ' Two's complement, and the DS1859's low nibble masked.
        Run(Sub() Assert.Equal("-25.000", Main.Temp.Text))
    End Sub

    <Fact>
    Public Sub ResistorSettingsInForceInEachView()
        LinkTests.Configure("22-2")
        ' Each table gets its first entry (80h, -40 C), entry 32 (A0h) and last entry (C7h, 102
        ' C), so the middle and both clamped ends can be told apart; in 2-C steps from -40 C,
        ' (25.5 + 40) / 2 = 32.75 falls to entry 32.
        WriteMemory(2, &H80, "05") : WriteMemory(2, &HA0, "06") : WriteMemory(2, &HC7, "07")
        WriteMemory(3, &H80, "15") : WriteMemory(3, &HA0, "16") : WriteMemory(3, &HC7, "17")
        ' 25.5 C: entry 32 (A0h) of Table 02 (APD) and Table 03 (modulation).
        WriteMemory(0, &H60, "19", "80")
        Run(Sub()
                Main.Resistance.SelectedIndex = 1
                ' 06h and 16h in decimal.
                Assert.Equal({"6", "22"}, {Main.APDR.Text, Main.ModR.Text})
                Main.Resistance.SelectedIndex = 2
                Assert.Equal({"2.20", "5.40", "0h"}, {Main.APDR.Text, Main.ModR.Text, Main.VidR.Text})
                Main.Resistance.SelectedIndex = 3
                Assert.Equal({"20.20", "5.50"}, {Main.APDR.Text, Main.ModR.Text})
                Main.Resistance.SelectedIndex = 0
                Assert.Equal({"6h", "16h", "0h"}, {Main.APDR.Text, Main.ModR.Text, Main.APCR.Text})
                ' Back to decimal for the end checks below.
                Main.Resistance.SelectedIndex = 1
            End Sub)
        ' Beyond both ends of the tables (-50 C, 120 C) the end entries are in force.
        WriteMemory(0, &H60, "CE", "00")
        ' CE00h is -50 C, below the first entry, so entry 0 applies: 5 and 15h (21).
        Pump(400)
        Run(Sub() Assert.Equal({"5", "21"}, {Main.APDR.Text, Main.ModR.Text}))
        ' 7800h is 120 C, past 102 C, so entry 71 (C7h) applies: 7 and 17h (23).
        WriteMemory(0, &H60, "78", "00")
        Pump(400)
        Run(Sub() Assert.Equal({"7", "23"}, {Main.APDR.Text, Main.ModR.Text}))
    End Sub

    <Fact>
    Public Sub SetValueWritesTheDS3902OrRefuses()
        LinkTests.Configure("22-2")
        ' InputAnswer is the text the panel's value prompt receives; here 3Ch goes to register F8h
        ' of RD22r2m2 and shows in the hex view.
        InputAnswer = "3C"
        Run(Sub() Main.Command7.PerformClick())
        Run(Sub()
                Assert.Equal("3Ch", Main.APCR.Text)
                Assert.Equal(CByte(&H3C), Main.Readbyte(RD22r2m2, &HF8))
                ' Decimal from here on, so Command8's answer is read as decimal and written to
                ' F9h.
                Main.Resistance.SelectedIndex = 1
            End Sub)
        InputAnswer = "200"
        Run(Sub() Main.Command8.PerformClick())
        Run(Sub() Assert.Equal("200", Main.VidR.Text))
        ' No answer, 256 (past a byte) and C8 (hex, not decimal in this view) each give a single
        ' refusal, and F9h keeps 200.
        For Each refused As String In {Nothing, "256", "C8"}
            InputAnswer = refused
            Run(Sub() Main.Command8.PerformClick())
            Assert.Contains("nothing was written", Assert.Single(Messages))
        Next
        Run(Sub() Assert.Equal(CByte(200), Main.Readbyte(RD22r2m2, &HF9)))
    End Sub

    <Fact>
    Public Sub MemoryReadWriteReachesEachTable()
        LinkTests.Configure("22-2")
        ' Each table gets a different byte at 80h (10h to 13h), so reading them back shows that
        ' MemCom reaches a separate page for each value of 7Fh.
        For table As Integer = 0 To 3
            WriteMemory(table, &H80, "1" & table)
        Next
        For t As Integer = 0 To 3
            Dim table As Integer = t
            Run(Sub()
                    Main.MemCom.SelectedIndex = table
                    Main.ByteAdd.Text = "80"
                    ' Text that is not hex becomes 00 as soon as it is typed, so the read that
                    ' follows has to change it.
                    Main.ByteData.Text = "zz"
                    Assert.Equal("00", Main.ByteData.Text)
                    Main.cmdRdByte.PerformClick()
                    Assert.Equal("1" & table, Main.ByteData.Text)
                End Sub)
        Next
        ' The range for the last chosen table, Table 03: 72 entries.
        Run(Sub() Assert.Equal("80h - C7h", Main.AddSpace.Text))
        ' A byte written in Table 03 at 80h is entry 0 of the modulation table.
        Run(Sub() Main.Command6.PerformClick())
        Run(Sub()
                ' The row text ends with the entry's value, 13h from Table 03 at 80h.
                Assert.EndsWith(vbTab & "13h", Dialog.values.Items(0))
                Dialog.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub LookupTableDialogEditsTheApdTable()
        LinkTests.Configure("22-2")
        ' Command5 opens the dialog on the APD table, Table 02; UpdateT stays off until the dialog
        ' closes.
        Run(Sub() Main.Command5.PerformClick())
        Run(Sub()
                Assert.False(Main.UpdateT.Enabled)
                ' Each view lists 72 rows, -40 C to 102 C in 2-C steps; view 1 shows the address
                ' in decimal (128 = 80h, 199 = C7h), the others in hex.
                For view As Integer = 3 To 0 Step -1
                    Dialog.ComboBox1.SelectedIndex = view
                    Assert.Equal(72, Dialog.values.Items.Count)
                    Assert.StartsWith("  -40C" & vbTab & If(view = 1, " 128", "80h"), Dialog.values.Items(0))
                    Assert.StartsWith("   102C" & vbTab & If(view = 1, " 199", "C7h"), Dialog.values.Items(71))
                Next
                ' Button1 selects every row.
                Dialog.Button1.PerformClick()
                Assert.Equal(72, Dialog.values.SelectedIndices.Count)
                ' Linear 50 + 1.5 T: -40 C to -34 C fall below 0 and are clamped and highlighted.
                Dialog.AVAL.Text = "50"
                ' Rows 0 to 3 (-40 to -34 C) give -10, -7, -4 and -1, clamped to 0; row 4 (-32 C)
                ' gives 2, row 20 (0 C) 50 and row 71 (102 C) 50 + 153 = 203.
                Dialog.BVAL.Text = "1.5"
                Dialog.EQCAL.PerformClick()
            End Sub)
        Assert.Contains("forced within the range", Assert.Single(Messages))
        Run(Sub()
                Assert.Equal({0, 1, 2, 3}, Dialog.CALVAL.SelectedIndices.Cast(Of Integer)())
                Dialog.EQFILL.PerformClick()
                Main.Writebyte(RD22r2m1, &H7F, 2)
                Dim table() As Byte = Main.readpacket(RD22r2m1, &H80, 72)
                Assert.Equal(New Byte() {0, 0, 2, 50, 203}, {table(3), table(0), table(4), table(20), table(71)})
                ' 50 is 32h; the row's text follows the write.
                Assert.EndsWith(vbTab & "32h", Dialog.values.Items(20))
            End Sub)
    End Sub

    <Fact>
    Public Sub LookupTableDialogEditsTheModulationTable()
        LinkTests.Configure("22-2")
        ' Command6 opens the same dialog on the modulation table, Table 03.
        Run(Sub() Main.Command6.PerformClick())
        Run(Sub()
                ' The input checks.
                Dialog.EQCAL.PerformClick()
                Assert.Equal("No Items Are Selected", Dialog.CALVAL.Items(0))
                ' Rows 20 and 25 are 0 C and 10 C.
                Dialog.values.SetSelected(20, True)
                Dialog.values.SetSelected(25, True)
                Dialog.EQCAL.PerformClick()
                Assert.Equal("No Input Values Provided", Dialog.CALVAL.Items(0))
                ' Text that is not a number is cleared rather than kept.
                Dialog.AVAL.Text = "1a"
                Assert.Equal("", Dialog.AVAL.Text)
                ' ComboBox2 picks the form of the equation: index 1 a power, index 2 a polynomial.
                Dialog.ComboBox2.SelectedIndex = 1
                ' A negative exponent is cleared, and its message is checked after this block.
                Dialog.CVAL.Text = "-2"
                Assert.Equal("", Dialog.CVAL.Text)
            End Sub)
        Assert.Contains("Negative Values Are Not Allowed", Assert.Single(Messages))
        Run(Sub()
                ' Power: 1 + T^2 at 0 C and 10 C; then polynomial 2 + T + 0.01 T^2, filled one byte each.
                Dialog.AVAL.Text = "1"
                Dialog.BVAL.Text = "1"
                Dialog.CVAL.Text = "2"
                ' 1 + 1 x 0^2 = 1 and 1 + 1 x 10^2 = 101; the check drops each row's last
                ' tab-separated field.
                Dialog.EQCAL.PerformClick()
                Assert.Equal({" 0" & vbTab & " 1", " 10" & vbTab & " 101"}, Dialog.CALVAL.Items.Cast(Of String)().Select(Function(x) x.Substring(0, x.LastIndexOf(vbTab))))
                ' A new selection, or a CAL that fails on a lone dot, leaves Fill off.
                Dialog.values.SetSelected(21, True)
                ' Selecting another row after CAL turns Fill off.
                Assert.False(Dialog.EQFILL.Enabled)
                Dialog.values.SetSelected(21, False)
                ' Row 21 is dropped and CAL rerun first, so Fill's state below comes from the lone
                ' dot alone.
                Dialog.EQCAL.PerformClick()
                Dialog.AVAL.Text = "."
                Dialog.EQCAL.PerformClick()
                Assert.False(Dialog.EQFILL.Enabled)
                Dialog.ComboBox2.SelectedIndex = 2
                Dialog.AVAL.Text = "2"
                Dialog.CVAL.Text = "0.01"
                ' B is still 1: 2 + 0 + 0 = 2 at 0 C, and 2 + 10 + 0.01 x 100 = 13 at 10 C.
                Dialog.EQCAL.PerformClick()
                Dialog.EQFILL.PerformClick()
                Main.Writebyte(RD22r2m1, &H7F, 3)
                ' 94h is row 20 (80h + 20), so entries 0 and 5 are rows 20 and 25, and entry 1
                ' (row 21) keeps 0.
                Dim entries() As Byte = Main.readpacket(RD22r2m1, &H94, 6)
                Assert.Equal(New Byte() {2, 0, 13}, {entries(0), entries(1), entries(5)})
                ' Single value in hex to every entry (packets), then in decimal to one entry.
                Dialog.Button3.PerformClick()
                Dialog.TextBox1.Text = "C8"
                ' C8 goes to every entry; switching to decimal then turns the field's C8 into 200.
                Dialog.Button2.PerformClick()
                Dialog.RadioButton2.Checked = True
                Assert.Equal("200", Dialog.TextBox1.Text)
                Dialog.TextBox1.Text = "100"
                Dialog.values.ClearSelected()
                Dialog.values.SetSelected(71, True)
                ' Only row 71 is selected, so 100 (64h) lands there and rows 0 to 70 keep 200.
                Dialog.Button2.PerformClick()
                Main.Writebyte(RD22r2m1, &H7F, 3)
                Dim table() As Byte = Main.readpacket(RD22r2m1, &H80, 72)
                Assert.Equal(New Byte() {200, 200, 100}, {table(0), table(70), table(71)})
                Assert.EndsWith(vbTab & "64h", Dialog.values.Items(71))
                Dialog.Close()
                ' Closing the dialog turns UpdateT back on.
                Assert.True(Main.UpdateT.Enabled)
            End Sub)
        ' The lone-dot CAL is the only step in that block that reports.
        Assert.Contains("TempSetting failed", Assert.Single(Messages))
    End Sub
End Class
