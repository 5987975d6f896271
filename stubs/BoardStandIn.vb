' The board stand-in: a plain stand-in for the USB interface board and the HFRD 22 board on its
' 2-wire bus, not the hardware. It links a pseudo-terminal in raw mode at the device path and
' answers the commands of shared/board.md from plain memory: the named board's devices, the supply
' monitors and the two ports. A device it does not hold answers FailureCode.
'
'   mono BoardStandIn.exe BOARD [PATH] [PRESET...]
'   BOARD   22-1, 22-2, 22-3 or 22-8
'   PATH    the device path the program opens (default /dev/hidraw0)
'   PRESET  porta=HH or portb=HH: that port's input pins; DD:AA=HHHH...: bytes (hex) that a part
'           would measure, written to device DD from register AA on, as a bus write would
Module BoardStandIn
    Private Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
    Private Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, ByVal termios() As Byte) As Integer
    Private Declare Sub cfmakeraw Lib "libc" (ByVal termios() As Byte)
    Private Declare Function tcsetattr Lib "libc" (ByVal fd As Integer, ByVal action As Integer, ByVal termios() As Byte) As Integer
    Private Declare Function symlink Lib "libc" (ByVal target As String, ByVal linkpath As String) As Integer
    Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buffer() As Byte, ByVal count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buffer() As Byte, ByVal count As IntPtr) As IntPtr
    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &O400

    ' Pins that are outputs (TXENPIN on port A, MUTEPIN on port B) read back as last written; the
    ' others read as the preset inputs.
    Private inputs() As Byte = {0, 0}
    Private latches() As Byte = {0, 0}
    Private ReadOnly outputs() As Byte = {TXENPIN, MUTEPIN}
    Private ReadOnly devices As New Dictionary(Of Byte, Device)

    ''' <summary>
    ''' A 256-byte device; with tables, 7Fh selects the table that 80h-FFh show.
    ''' </summary>
    Private Class Device
        Private ReadOnly memory(255) As Byte
        Private ReadOnly tables As Dictionary(Of Byte, Byte())

        Public Sub New(ByVal hasTables As Boolean)
            If hasTables Then tables = New Dictionary(Of Byte, Byte())
        End Sub

        Default Public Property Item(ByVal addr As Integer) As Byte
            Get
                If tables Is Nothing OrElse addr < &H80 Then Return memory(addr)
                Return Table()(addr - &H80)
            End Get
            Set(ByVal value As Byte)
                If tables Is Nothing OrElse addr < &H80 Then memory(addr) = value Else Table()(addr - &H80) = value
            End Set
        End Property

        Private Function Table() As Byte()
            If Not tables.ContainsKey(memory(&H7F)) Then tables(memory(&H7F)) = New Byte(127) {}
            Return tables(memory(&H7F))
        End Function
    End Class

    Function Main(ByVal args() As String) As Integer
        Select Case If(args.Length > 0, args(0), "")
            Case "22-1", "22-8"
                devices(RD22r1) = New Device(False)
            Case "22-2"
                devices(RD22r2m1) = New Device(True)
                devices(RD22r2m2) = New Device(False)
            Case "22-3"
                devices(RD22r3) = New Device(True)
            Case Else
                Console.Error.WriteLine("usage: BoardStandIn 22-1|22-2|22-3|22-8 [PATH] [porta=HH] [portb=HH] [DD:AA=HH...]")
                Return 2
        End Select
        ' The voltage and current supply monitors (VMONIC and IMONIC in the program).
        devices(&H90) = New Device(False)
        devices(&H92) = New Device(False)
        Dim path As String = If(args.Length > 1, args(1), "/dev/hidraw0")
        For Each preset As String In args.Skip(2)
            Dim parts() As String = preset.Split("="c)
            If parts(0) = "porta" Or parts(0) = "portb" Then
                inputs(If(parts(0) = "porta", 0, 1)) = Convert.ToByte(parts(1), 16)
            Else
                Dim where() As String = parts(0).Split(":"c)
                For i As Integer = 0 To parts(1).Length \ 2 - 1
                    devices(Convert.ToByte(where(0), 16))(Convert.ToInt32(where(1), 16) + i) = Convert.ToByte(parts(1).Substring(2 * i, 2), 16)
                Next
            End If
        Next

        Dim master As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New InvalidOperationException("No pseudo-terminal could be opened.")
        Dim slaveName As String = Marshal.PtrToStringAnsi(ptsname(master))
        ' The slave stays open here, so the master never sees a hang-up when the program closes it.
        Dim slave As Integer = open(slaveName, O_RDWR Or O_NOCTTY)
        Dim termios(255) As Byte
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, 0, termios)
        ' A link left by an earlier run is replaced; anything else at the path is left alone.
        If (New IO.FileInfo(path).Attributes And IO.FileAttributes.ReparsePoint) <> 0 Then IO.File.Delete(path)
        If symlink(slaveName, path) <> 0 Then Throw New InvalidOperationException("Cannot link " & path & " to " & slaveName & ".")
        Console.WriteLine("HFRD " & args(0) & " stand-in at " & path & " (" & slaveName & ")")

        Dim report(64) As Byte
        Do
            For got As Integer = 0 To report.Length - 1
                Dim one(0) As Byte
                If read(master, one, New IntPtr(1)).ToInt32() <> 1 Then Return 1
                report(got) = one(0)
            Next
            Dim answer() As Byte = Reply(report)
            write(master, answer, New IntPtr(answer.Length))
        Loop
    End Function

    ''' <summary>
    ''' The 64-byte answer to one 65-byte report: the data bytes, then donebyte; FailureCode for a
    ''' device that is not there; all zeros for a command the program does not send.
    ''' </summary>
    Private Function Reply(ByVal report() As Byte) As Byte()
        Dim answer(63) As Byte
        Dim n As Integer = 0
        Select Case report(1)
            Case doinit
            Case doportaread, doportbread
                Dim port As Integer = If(report(1) = doportaread, 0, 1)
                answer(0) = (inputs(port) And Not outputs(port)) Or (latches(port) And outputs(port))
                n = 1
            Case doportacontrol, doportbcontrol
                latches(If(report(1) = doportacontrol, 0, 1)) = report(2)
            Case dotwpacketread, dotwpacketwrite
                If Not devices.ContainsKey(report(2)) Then
                    answer(0) = FailureCode
                    Return answer
                End If
                If report(4) > 60 Then Return answer
                For i As Integer = 0 To report(4) - 1
                    If report(1) = dotwpacketread Then
                        answer(i) = devices(report(2))((report(3) + i) And &HFF)
                    Else
                        devices(report(2))((report(3) + i) And &HFF) = report(5 + i)
                    End If
                Next
                If report(1) = dotwpacketread Then n = report(4)
            Case Else
                Return answer
        End Select
        answer(n) = donebyte
        Return answer
    End Function
End Module
