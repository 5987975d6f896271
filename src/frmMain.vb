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
