Option Strict Off
Option Explicit On

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Declaring these WithEvents lets handlers with a Handles clause attach to the field.
	''' Assigning a new control to a field moves those handlers to it, and setting it to Nothing
	''' detaches them.
	''' </summary>
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents APCS As System.Windows.Forms.TextBox
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents MODS As System.Windows.Forms.TextBox
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents ByteData2 As System.Windows.Forms.TextBox
	Friend WithEvents ByteAdd2 As System.Windows.Forms.TextBox
	Friend WithEvents cmdRdByte2 As System.Windows.Forms.Button
	Friend WithEvents cmdWrByte2 As System.Windows.Forms.Button
	Friend WithEvents AddSpace2 As System.Windows.Forms.TextBox
	Friend WithEvents MemCom2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	''' <summary>
	''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Assigning a value outside
	''' that range throws ArgumentOutOfRangeException instead of clamping. The same holds for ADJ3V,
	''' ADJEX and ADJPIN.
	''' </summary>
	Friend WithEvents DACVoltage As System.Windows.Forms.NumericUpDown
	Friend WithEvents Tp25C As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents TXFAIL As System.Windows.Forms.PictureBox
	Friend WithEvents APDCL As System.Windows.Forms.PictureBox
	Friend WithEvents RXLOS As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_2 As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_0 As System.Windows.Forms.PictureBox
	Friend WithEvents TXENABLE As System.Windows.Forms.Button
	Friend WithEvents VMUTE As System.Windows.Forms.Button
	Friend WithEvents MPOK As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents VPIN As System.Windows.Forms.TextBox
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents PDLOL As System.Windows.Forms.PictureBox
	Friend WithEvents PFERR As System.Windows.Forms.PictureBox
	Friend WithEvents PSLOL As System.Windows.Forms.PictureBox
	Friend WithEvents EPOK As System.Windows.Forms.PictureBox
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents _Label31_1 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents _Label31_0 As System.Windows.Forms.Label
	Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJ3V As System.Windows.Forms.NumericUpDown
	Friend WithEvents VTX As System.Windows.Forms.TextBox
	Friend WithEvents ITX As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJEX As System.Windows.Forms.NumericUpDown
	Friend WithEvents VEX As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Friend WithEvents ADJPIN As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
	Friend WithEvents VVID As System.Windows.Forms.TextBox
	Friend WithEvents IVID As System.Windows.Forms.TextBox
	Friend WithEvents VRX As System.Windows.Forms.TextBox
	Friend WithEvents IRX As System.Windows.Forms.TextBox
	Friend WithEvents IEX As System.Windows.Forms.TextBox
	Friend WithEvents Label65 As System.Windows.Forms.Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	Friend WithEvents Label67 As System.Windows.Forms.Label
	Friend WithEvents Label70 As System.Windows.Forms.Label
	Friend WithEvents Label69 As System.Windows.Forms.Label
	Friend WithEvents Label68 As System.Windows.Forms.Label
	Friend WithEvents Label71 As System.Windows.Forms.Label
	Friend WithEvents Label73 As System.Windows.Forms.Label
	Friend WithEvents Label72 As System.Windows.Forms.Label
	''' <summary>
	''' System.Windows.Forms.Timer raises Tick on the UI thread, so the refresh handler can update
	''' these controls directly. The form stops responding while a tick runs, and the next Tick is
	''' not raised until that handler returns.
	''' </summary>
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label

	''' <summary>
	''' Initialize / Test Communication: opens the link afresh, checks the interface board with
	''' doinit and lists each HFRD 22 board whose devices answer.
	''' </summary>
	Private Sub InitPCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitPCB.Click
		Timer1.Enabled = False
		UpdateT.Enabled = False
		USBOK.Visible = False
		List1.Items.Clear()
		List1.Enabled = False
		ConfigB.Enabled = False
		Try
			OpenLink()
			BoardCommand(0, doinit)
		Catch ex As Exception
			MsgBox("No evaluation board answers: " & ex.Message, MsgBoxStyle.Exclamation, Text)
			Exit Sub
		End Try
		USBOK.Visible = True
		' HFRD 22-1 and 22-8 share one address; 22-2 is told from 22-3 by its DS3902 answering too.
		If Answers(RD22r1) Then List1.Items.Add("HFRD 22-1")
		If Answers(RD22r2m1) Then List1.Items.Add(If(Answers(RD22r2m2), "HFRD 22-2", "HFRD 22-3"))
		If Answers(RD22r8) Then List1.Items.Add("HFRD 22-8")
		' USB OK stays lit when no HFRD board answers: the link itself works.
		If List1.Items.Count = 0 Then
			MsgBox("The interface board answers, but no HFRD 22 board is on its bus.", MsgBoxStyle.Exclamation, Text)
			Exit Sub
		End If
		List1.Enabled = True
		ConfigB.Enabled = True
	End Sub

	Private Function Answers(ByVal dev As Byte) As Boolean
		Try
			Readbyte(dev, 0)
			Return True
		Catch ex As Exception
			Return False
		End Try
	End Function

	''' <summary>
	''' Configure: shows the selected board's panel, sets up its display choices and starts the
	''' timers.
	''' </summary>
	Private Sub ConfigB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigB.Click
		Try
			If List1.SelectedIndex < 0 Then
				MsgBox("Highlight a board in the list, then press Configure.", MsgBoxStyle.Information, Text)
				Exit Sub
			End If
			Dim board As String = List1.SelectedItem
			HFRD22r1.Visible = board = "HFRD 22-1"
			HFRD22r2.Visible = board = "HFRD 22-2"
			HFRD22r3.Visible = board = "HFRD 22-3"
			HFRD22r8.Visible = board = "HFRD 22-8"
			' Panel1's LEDs (external power OK, serializer and deserializer LOL, FIFO error) are the
			' HFRD 22-8's: with it Panel1 shows, labels included; with any other board it is hidden.
			Panel1.Visible = HFRD22r8.Visible
			For Each label As Label In {_Label31_0, Label35, Label36, _Label31_1}
				label.Visible = HFRD22r8.Visible
			Next
			VMONIC = &H90
			IMONIC = &H92
			' Nominal resistors: 200 ohms a step, and (0) so that CalRVal gives 1 + 0.2 * position
			' kOhms at 25 C; no temperature terms.
			For Each rcal() As Double In {RCal0, RCal1}
				Array.Clear(rcal, 0, rcal.Length)
				rcal(0) = 1000 - 4.5680475 * 200
				rcal(3) = 100
				rcal(4) = 100
			Next
			If HFRD22r2.Visible Then
				Units.SelectedIndex = 0
				Resistance.SelectedIndex = 0
				MemCom.SelectedIndex = 0
			ElseIf HFRD22r3.Visible Then
				DS1863Units.SelectedIndex = 0
				Resistance2.SelectedIndex = 0
				MemCom2.SelectedIndex = 0
			End If
			TXENABLE.Enabled = True
			VMUTE.Enabled = True
			Timer1.Enabled = True
			UpdateT.Enabled = True
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' Refreshes the status LEDs, the two output buttons and the supply monitors.
	''' </summary>
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		Dim porta, portb As Byte
		Dim volts(), amps() As Byte
		Try
			porta = BoardCommand(1, doportaread)(0)
			portb = BoardCommand(1, doportbread)(0)
			volts = readpacket(VMONIC, 0, 8)
			amps = readpacket(IMONIC, 0, 6)
		Catch ex As Exception
			' A failed read skips this tick; the next one tries again.
			Exit Sub
		End Try
		' A pin that is set lights its LED.
		RXLOS.Visible = (porta And LOSPIN) <> 0
		PSLOL.Visible = (porta And GPIO1PIN) <> 0
		PDLOL.Visible = (porta And GPIO2PIN) <> 0
		MPOK.Visible = (portb And MPOKPIN) <> 0
		EPOK.Visible = (portb And EPOKPIN) <> 0
		TXFAIL.Visible = (portb And FAILPIN) <> 0
		APDCL.Visible = (portb And CLPIN) <> 0
		PFERR.Visible = (portb And &H10) <> 0
		' A set output pin enables TX and turns video on, as the designer's starting texts imply.
		TXENABLE.Text = If((porta And TXENPIN) <> 0, "EN", "DIS")
		VMUTE.Text = If((portb And MUTEPIN) <> 0, "ON", "MUTE")
		' Channel k is the word at 2k: 100 uV and 10 uA a count.
		Dim k As Integer = 0
		For Each pair() As TextBox In {New TextBox() {VVID, IVID}, New TextBox() {VTX, ITX}, New TextBox() {VRX, IRX}, New TextBox() {VPIN, Nothing}}
			pair(0).Text = Format(MonToDec(volts(2 * k), volts(2 * k + 1)) * 0.0001, "0.000")
			If pair(1) IsNot Nothing Then pair(1).Text = Format(MonToDec(amps(2 * k), amps(2 * k + 1)) * 0.01, "0.000")
			k += 1
		Next
	End Sub

	Private Sub TXENABLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXENABLE.Click
		Try
			Dim porta As Byte = BoardCommand(1, doportaread)(0) Xor TXENPIN
			BoardCommand(0, doportacontrol, porta)
			TXENABLE.Text = If((porta And TXENPIN) <> 0, "EN", "DIS")
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	Private Sub VMUTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VMUTE.Click
		Try
			Dim portb As Byte = BoardCommand(1, doportbread)(0) Xor MUTEPIN
			BoardCommand(0, doportbcontrol, portb)
			VMUTE.Text = If((portb And MUTEPIN) <> 0, "ON", "MUTE")
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' Refreshes the configured panel's monitors and settings. A failed read skips the tick, as
	''' Timer1's do.
	''' </summary>
	Private Sub UpdateT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateT.Tick
		Try
			If HFRD22r2.Visible Then ShowDS1859()
			If HFRD22r3.Visible Then ShowDS1863()
		Catch ex As Exception
		End Try
	End Sub

	Private Sub Units_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Units.SelectedIndexChanged, Resistance.SelectedIndexChanged
		Try
			ShowDS1859()
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' Shows the DS1859 monitors in the unit Units selects, and the resistor settings (the
	''' DS1859's in force, the DS3902's registers) in the view Resistance selects.
	''' </summary>
	Private Sub ShowDS1859()
		Dim celsius As Double = ShowMonitors(Units.SelectedIndex, MonitorCounts(RD22r2m1, True), Temp, Supply, APDC, APDV, RxPWR)
		ModR.Text = ResistorText(InForce(RD22r2m1, 3, 2, 72, celsius), RCal1, 0.1, celsius)
		APDR.Text = ResistorText(InForce(RD22r2m1, 2, 2, 72, celsius), RCal0, 18, celsius)
		' The DS3902's resistors have no calibration constants: the resistance views show them in hex.
		Dim ds3902() As Byte = readpacket(RD22r2m2, &HF8, 2)
		APCR.Text = ByteText(ds3902(0), Resistance.SelectedIndex = 1)
		VidR.Text = ByteText(ds3902(1), Resistance.SelectedIndex = 1)
	End Sub

	''' <summary>
	''' The temperature, supply and MON1-MON3 counts at 60h-69h, through MonToDec (12 bits) or
	''' MonToDec2.
	''' </summary>
	Private Function MonitorCounts(ByVal dev As Byte, ByVal twelveBits As Boolean) As Double()
		Dim words() As Byte = readpacket(dev, &H60, 10)
		Dim counts(4) As Double
		For k As Integer = 0 To 4
			counts(k) = If(twelveBits, MonToDec(words(2 * k), words(2 * k + 1)), MonToDec2(words(2 * k), words(2 * k + 1)))
		Next
		Return counts
	End Function

	''' <summary>
	''' Shows five monitor counts as hex, decimal or calibrated values (C from two's complement
	''' 1/256 steps, the supply in 100 uV steps, MON1-MON3 in 38.147 uV steps, both in volts) and
	''' returns the temperature in C.
	''' </summary>
	Private Function ShowMonitors(ByVal unit As Integer, ByVal counts() As Double, ByVal ParamArray boxes() As TextBox) As Double
		Dim celsius As Double = If(counts(0) >= 32768, counts(0) - 65536, counts(0)) / 256
		Dim volts() As Double = {0, 0.0001, 0.000038147, 0.000038147, 0.000038147}
		For k As Integer = 0 To 4
			Select Case unit
				Case 0
					boxes(k).Text = Hex(counts(k)) & "h"
				Case 1
					boxes(k).Text = CStr(counts(k))
				Case 2
					boxes(k).Text = Format(If(k = 0, celsius, counts(k) * volts(k)), "0.000")
			End Select
		Next
		Return celsius
	End Function

	''' <summary>
	''' The setting in force: the table's entry for the present temperature (entry i stands for
	''' -40 C + i steps), the index clamped to the table.
	''' </summary>
	Private Function InForce(ByVal dev As Byte, ByVal table As Byte, ByVal stepC As Integer, ByVal entries As Integer, ByVal celsius As Double) As Byte
		Writebyte(dev, &H7F, table)
		Return Readbyte(dev, CByte(&H80 + Math.Max(0, Math.Min(entries - 1, Int((celsius + 40) / stepC)))))
	End Function

	Private Function ByteText(ByVal value As Byte, ByVal inDecimal As Boolean) As String
		Return If(inDecimal, CStr(value), Hex(value) & "h")
	End Function

	''' <summary>
	''' A DS1859 resistor position in the view Resistance selects; the resistances as
	''' TempSetting.ohms computes them, with pin added to the total pin resistance.
	''' </summary>
	Private Function ResistorText(ByVal pos As Byte, ByVal rcal() As Double, ByVal pin As Double, ByVal celsius As Double) As String
		Select Case Resistance.SelectedIndex
			Case 2
				Return Format(CalRVal(pos, rcal, celsius), "fixed")
			Case 3
				Return Format(CalRVal(pos, rcal, celsius) + pin, "fixed")
			Case Else
				Return ByteText(pos, Resistance.SelectedIndex = 1)
		End Select
	End Function

	''' <summary>
	''' Set Values under APDR (Command5) and ModR (Command6): the lookup-table dialog for that
	''' resistor; it turns UpdateT back on when it closes.
	''' </summary>
	Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click, Command6.Click
		MODAPD = sender Is Command5
		UpdateT.Enabled = False
		TempSetting.Show()
	End Sub

	Private Sub Command7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command7.Click
		SetDS3902(&HF8, "APC set current")
	End Sub

	Private Sub Command8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command8.Click
		SetDS3902(&HF9, "video gain")
	End Sub

	''' <summary>
	''' Asks for a DS3902 register's new value, in decimal where Resistance shows decimal and in
	''' hex otherwise, writes it and shows it.
	''' </summary>
	Private Sub SetDS3902(ByVal addr As Byte, ByVal what As String)
		Try
			Dim inDecimal As Boolean = Resistance.SelectedIndex = 1
			Dim answer As String = Trim(InputBox("New " & what & " setting, " & If(inDecimal, "0 to 255:", "00 to FF (hex):"), Text))
			Dim value As Integer
			If answer = "" Then
				MsgBox("No value was given, so nothing was written.", MsgBoxStyle.Information, Text)
			ElseIf Not Integer.TryParse(answer, If(inDecimal, Globalization.NumberStyles.None, Globalization.NumberStyles.AllowHexSpecifier), Nothing, value) OrElse value > 255 Then
				MsgBox(answer & " is not a byte (" & If(inDecimal, "0 to 255", "00 to FF") & "), so nothing was written.", MsgBoxStyle.Exclamation, Text)
			Else
				Writebyte(RD22r2m2, addr, CByte(value))
				ShowDS1859()
			End If
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	Private Sub MemCom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemCom.SelectedIndexChanged
		Try
			Writebyte(RD22r2m1, &H7F, MemCom.SelectedIndex)
			' Table 00 is the lower memory, Table 01 offers all of 80h-FFh, the lookup tables 72 entries.
			AddSpace.Text = {"00h - 7Fh", "80h - FFh", "80h - C7h", "80h - C7h"}(MemCom.SelectedIndex)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' Keeps the two-digit hex boxes valid, as the dialogs' TextBox1_TextChanged does.
	''' </summary>
	Private Sub ByteAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByteAdd.TextChanged, ByteData.TextChanged
		Try
			Dim box As TextBox = sender
			box.Text = checkvalue(box.Text)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	Private Sub cmdRdByte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRdByte.Click, cmdWrByte.Click
		Try
			MemoryByte(RD22r2m1, MemCom, ByteAdd, ByteData, sender Is cmdWrByte)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' Reads the byte at the address box into the data box (two hex digits), or writes the data
	''' box to the address, in the table that the combo box selects.
	''' </summary>
	Private Sub MemoryByte(ByVal dev As Byte, ByVal table As ComboBox, ByVal addr As TextBox, ByVal data As TextBox, ByVal write As Boolean)
		' UpdateT switches tables too, so the chosen one is selected again first.
		Writebyte(dev, &H7F, table.SelectedIndex)
		If write Then
			Writebyte(dev, CByte("&H" & addr.Text), CByte("&H" & data.Text))
		Else
			data.Text = Hex(Readbyte(dev, CByte("&H" & addr.Text))).PadLeft(2, "0"c)
		End If
	End Sub

	''' <summary>
	''' Shows the DS1863 monitors in the unit DS1863Units selects, and the APC (Table 05, 4 C steps)
	''' and modulation (Table 04, 2 C steps) settings in force in hex or decimal as Resistance2
	''' selects.
	''' </summary>
	Private Sub ShowDS1863()
		Dim celsius As Double = ShowMonitors(DS1863Units.SelectedIndex, MonitorCounts(RD22r3, False), DS1863Temp, DS1863Supply, DS1863Bias, DS1863VidPwr, DS1863RxPwr)
		APCS.Text = ByteText(InForce(RD22r3, 5, 4, 36, celsius), Resistance2.SelectedIndex = 1)
		MODS.Text = ByteText(InForce(RD22r3, 4, 2, 72, celsius), Resistance2.SelectedIndex = 1)
	End Sub

	''' <summary>
	''' Set Values under APCS (Button6) and MODS (Button5): the DS1863 lookup-table dialog for that
	''' setting; it turns UpdateT back on when it closes.
	''' </summary>
	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, Button5.Click
		APCMOD = sender Is Button6
		UpdateT.Enabled = False
		DS1863Setting.Show()
	End Sub

	Private Sub MemCom2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemCom2.SelectedIndexChanged
		Try
			Writebyte(RD22r3, &H7F, MemCom2.SelectedIndex)
			' Tables 01 to 03 offer all of 80h-FFh; Table 04 holds 72 entries, Table 05 36.
			AddSpace2.Text = {"00h - 7Fh", "80h - FFh", "80h - FFh", "80h - FFh", "80h - C7h", "80h - A3h"}(MemCom2.SelectedIndex)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	Private Sub cmdRdByte2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRdByte2.Click, cmdWrByte2.Click
		Try
			MemoryByte(RD22r3, MemCom2, ByteAdd2, ByteData2, sender Is cmdWrByte2)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' The HFRD 22-8 choices, in the order of their registers 00h to 05h.
	''' </summary>
	Private ReadOnly Property Choices As ComboBox()
		Get
			Return {MAX3892REF, MAX3892PCLK, MAX3882REF, MAX3882PLL, MAX3882DATA, BurstEnable}
		End Get
	End Property

	Private Sub MAX3892REF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAX3892REF.SelectedIndexChanged, MAX3892PCLK.SelectedIndexChanged, MAX3882REF.SelectedIndexChanged, MAX3882PLL.SelectedIndexChanged, MAX3882DATA.SelectedIndexChanged, BurstEnable.SelectedIndexChanged
		Try
			WriteChoice(sender)
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	Private Sub WriteChoice(ByVal choice As ComboBox)
		Writebyte(RD22r8, Array.IndexOf(Choices, choice), choice.SelectedIndex)
	End Sub

	''' <summary>
	''' Preset Standard Configuration: the first item of each choice, each written to the board.
	''' </summary>
	Private Sub Preset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Preset.Click
		Try
			For Each choice As ComboBox In Choices
				If choice.SelectedIndex = 0 Then WriteChoice(choice) Else choice.SelectedIndex = 0
			Next
		Catch ex As Exception
			HandleException(Name, ex)
		End Try
	End Sub

	''' <summary>
	''' The board link: the interface board's hidraw device, opened by Initialize / Test
	''' Communication (shared/board.md).
	''' </summary>
	Private link As System.IO.FileStream

	''' <summary>
	''' Tells the user which form failed and why.
	''' </summary>
	Friend Sub HandleException(ByVal formName As String, ByVal ex As Exception)
		MsgBox(formName & " failed: " & ex.Message, MsgBoxStyle.Exclamation, Text)
	End Sub

	''' <summary>
	''' Opens the device in the BoardDevice setting (default /dev/hidraw0) afresh.
	''' </summary>
	Private Sub OpenLink()
		If link IsNot Nothing Then link.Dispose()
		link = Nothing
		Dim path As String = If(System.Configuration.ConfigurationManager.AppSettings("BoardDevice"), "/dev/hidraw0")
		link = New System.IO.FileStream(path, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite, System.IO.FileShare.ReadWrite, 1)
	End Sub

	''' <summary>
	''' Sends one output report (report ID 0, the command, its arguments, zeros) and returns the
	''' 64-byte answer: count data bytes, then donebyte. A board that does not answer within a
	''' second closes the link, so a call never hangs.
	''' </summary>
	Private Function BoardCommand(ByVal count As Integer, ByVal ParamArray command() As Byte) As Byte()
		If link Is Nothing Then Throw New System.IO.IOException("The board link is not open: press Initialize / Test Communication.")
		Dim report(64) As Byte
		Dim answer(63) As Byte
		Dim stream As System.IO.FileStream = link
		command.CopyTo(report, 1)
		Dim exchange As Task = Task.Run(
			Sub()
				stream.Write(report, 0, report.Length)
				stream.Flush()
				Dim got As Integer = 0
				Do While got < answer.Length
					Dim n As Integer = stream.Read(answer, got, answer.Length - got)
					If n = 0 Then Throw New System.IO.EndOfStreamException("The board closed the link.")
					got += n
				Loop
			End Sub)
		Try
			If Not exchange.Wait(1000) Then
				link.Dispose()
				link = Nothing
				Throw New TimeoutException("The board did not answer.")
			End If
		Catch ex As AggregateException
			Throw ex.InnerException
		End Try
		If answer(count) <> donebyte Then
			If answer(0) = FailureCode And command.Length > 1 Then Throw New System.IO.IOException("Device " & Hex(command(1)) & "h did not acknowledge.")
			Throw New System.IO.IOException("The board gave no valid answer to command " & Hex(command(0)) & "h.")
		End If
		Return answer
	End Function

	Friend Sub Writebyte(ByVal dev As Byte, ByVal addr As Byte, ByVal data As Byte)
		BoardCommand(0, dotwpacketwrite, dev, addr, 1, data)
	End Sub

	Friend Function Readbyte(ByVal dev As Byte, ByVal addr As Byte) As Byte
		Return BoardCommand(1, dotwpacketread, dev, addr, 1)(0)
	End Function

	''' <summary>
	''' Reads count bytes from addr on, in chunks of at most 60 (one answer report each).
	''' </summary>
	Friend Function readpacket(ByVal dev As Byte, ByVal addr As Byte, ByVal count As Integer) As Byte()
		Dim data(count - 1) As Byte
		For start As Integer = 0 To count - 1 Step 60
			Dim n As Integer = Math.Min(60, count - start)
			Array.Copy(BoardCommand(n, dotwpacketread, dev, CByte((addr + start) And &HFF), CByte(n)), 0, data, start, n)
		Next
		Return data
	End Function

	''' <summary>
	''' Writes the device's 8-byte page from data(0) to data(7); the callers' arrays have a spare
	''' slot at the end.
	''' </summary>
	Friend Sub WritePacket(ByVal dev As Byte, ByVal addr As Byte, ByVal data() As Byte)
		Dim command(11) As Byte
		command(0) = dotwpacketwrite : command(1) = dev : command(2) = addr : command(3) = 8
		Array.Copy(data, 0, command, 4, 8)
		BoardCommand(0, command)
	End Sub
End Class
