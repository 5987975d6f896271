''' <summary>
''' Holds module-wide state, the byte command codes and single-bit pin masks, plus numeric helpers.
''' MonToDec and MonToDec2 join two bytes into one number: dectobinary splits each byte into a bit
''' array, the chosen bits are copied into a 16-entry array, and binarytodec sums them back. CutTo2
''' reuses binarytodec on the first two bits of an array. checkvalue screens text for hex digits.
''' CalRVal and CalVOIVal turn a byte position and seven coefficients into a value corrected
''' quadratically around Ctemp = 25.
''' </summary>
Module Module1
    Public Const maxdata As Short = 1024
    Public MODAPD As Boolean
    Public APCMOD As Boolean
    Public R1 As Boolean
    Public hexdec As Boolean
    ''' <summary>
    ''' Declared with upper bound maxdata - 1, so it holds exactly maxdata (1024) bytes, indexes 0
    ''' to 1023.
    ''' </summary>
    Public ReadData(maxdata - 1) As Byte
    Public holdV As Byte
    Public countupdate As Integer
    Public ReadOnce As Boolean
    Public TimerVar As Integer
    Public VVidValP As Double
    Public IVidValP As Double
    Public VTXValP As Double
    Public ITXValP As Double
    Public VPINValP As Double
    Public VRXValP As Double
    Public IRXValP As Double
    Public RefValP As Double
    Public VMONIC As Byte
    Public IMONIC As Byte
    Public CommError As Boolean

    ''' <summary>
    ''' RCal0 and RCal1 each have eight entries (0 to 7), while CalRVal and CalVOIVal read only
    ''' indexes 0 to 6 of the array they are given.
    ''' </summary>
    Public RCal0(7) As Double
    Public RCal1(7) As Double
    Public PWRTIMER As Boolean
    Public Const FailureCode As Byte = 250
    'COMMAND LIST
    Public Const nullcmd As Byte = 0
    ''' <summary>
    ''' donebyte and pass share 221, and fail equals FailureCode at 250, so a reply byte of 221 or
    ''' 250 matches either name of its pair.
    ''' </summary>
    Public Const donebyte As Byte = 221
    Public Const pass As Byte = 221
    Public Const fail As Byte = 250
    'generic command
    Public Const doacknowledge As Byte = 1
    Public Const dodone As Byte = 2
    'two wire command Mar 29th, 06
    Public Const dotwstart As Byte = &H20
    Public Const dotwstop As Byte = &H21
    Public Const dotwack As Byte = &H22
    Public Const dotwnack As Byte = &H23
    Public Const dotwtx8 As Byte = &H24
    Public Const dotwrx8 As Byte = &H25
    Public Const dotwpacketread As Byte = &H26
    Public Const dotwpacketwrite As Byte = &H27
    Public Const dotwread8bytes As Byte = &H28
    'two wire pins
    Public Const dotwclockhigh As Byte = &H29
    Public Const dotwclocklow As Byte = &H2A
    Public Const dotwdatahigh As Byte = &H2B
    Public Const dotwdatalow As Byte = &H2C
    Public Const dotwread8ack As Byte = &H2D
    Public Const dotwread1bytesequence As Byte = &H2E
    Public Const dotwread2bytesequence As Byte = &H2F
    Public Const dotwtx1 As Byte = &HA0
    Public Const dotwrx1 As Byte = &HA1
    'RD22 8 bit RDAC command January 5th, 07
    Public Const dotrwtx8 As Byte = &H32
    'spi command January 9th, 07
    Public Const dospitx8 As Byte = &H44
    'port b
    Public Const doportbcontrol As Byte = &H60
    Public Const doportblongpulsehigh As Byte = &H61
    Public Const doportbshortpulsehigh As Byte = &H62
    Public Const doportblongpulselow As Byte = &H63
    Public Const doportbshortpulselow As Byte = &H64
    Public Const doportbread As Byte = &H65
    'port a
    Public Const doportacontrol As Byte = &H70
    Public Const doportalongpulsehigh As Byte = &H71
    Public Const doportashortpulsehigh As Byte = &H72
    Public Const doportalongpulselow As Byte = &H73
    Public Const doportashortpulselow As Byte = &H74
    Public Const doportaenable As Byte = &H75
    Public Const doportadisable As Byte = &H76
    Public Const doportaread As Byte = &H77
    'lets keep it 160,
    Public Const doreset As Byte = &HA4
    Public Const dosoftdetach As Byte = &HA5
    Public Const doinit As Byte = &HA6
    Public Const dodeinit As Byte = &HA7
    'dec value of certain pins
    Public Const LOSPIN As Byte = &H80
    Public Const SCLK As Byte = &H40
    Public Const DIN As Byte = &H20
    Public Const USBPIN As Byte = &H10
    Public Const TXENPIN As Byte = &H8
    Public Const GPIO1PIN As Byte = &H4
    Public Const GPIO2PIN As Byte = &H2
    Public Const ESHDNPIN As Byte = &H1
    '2nd fpga ext edit
    Public Const CSPIN As Byte = &H2
    Public Const FAILPIN As Byte = &H20
    Public Const PROGPIN As Byte = &H20
    Public Const CLPIN As Byte = &H8
    Public Const EPOKPIN As Byte = &H4
    Public Const MPOKPIN As Byte = &H2
    Public Const MUTEPIN As Byte = &H1
    'RDAC 8 bit address
    Public Const RD22r1 As Byte = &HA4
    Public Const RD22r2m1 As Byte = &HA2
    Public Const RD22r2m2 As Byte = &HA0
    Public Const RD22r3 As Byte = &HA2
    Public Const RD22r8 As Byte = &HA4
    Public Const RD22r4 As Byte = &HA8
    Public Const VADJIC As Byte = &HAE
    Public VRANGEFLAG As Boolean
    ''' <summary>
    ''' The result equals Upper * 256 + (Lower And &amp;HF0), because Upper fills bits 8 to 15 and
    ''' only bits 4 to 7 of Lower are kept. For example, Upper &amp;H12 and Lower &amp;H3F give
    ''' &amp;H1230 = 4656. This depends on dectobinary returning eight entries for a byte.
    ''' </summary>
    Function MonToDec(ByRef Upper As Byte, ByRef Lower As Byte) As Double
        Dim BinVal(15) As Integer
        Dim BinUpper(), BinLower() As Integer
        Dim bit As Integer
        BinUpper = dectobinary(Upper)
        BinLower = dectobinary(Lower)
        For bit = 4 To 7
            BinVal(bit) = BinLower(bit)
        Next
        For bit = 8 To 15
            BinVal(bit) = BinUpper(bit - 8)
        Next
        ' The low nibble is cleared here; BinVal already starts zeroed, so this only makes the
        ' mask explicit.
        For bit = 0 To 3
            BinVal(bit) = 0
        Next
        MonToDec = binarytodec(BinVal)
    End Function
    ''' <summary>
    ''' This works like MonToDec but keeps bits 1 to 7 of Lower, giving Upper * 256 + (Lower And
    ''' &amp;HFE). For example, Upper &amp;H12 and Lower &amp;H3F give &amp;H123E = 4670.
    ''' </summary>
    Function MonToDec2(ByRef Upper As Byte, ByRef Lower As Byte) As Double
        Dim BinVal(15) As Integer
        Dim BinUpper(), BinLower() As Integer
        Dim bit As Integer
        BinUpper = dectobinary(Upper)
        BinLower = dectobinary(Lower)
        For bit = 1 To 7
            BinVal(bit) = BinLower(bit)
        Next
        For bit = 8 To 15
            BinVal(bit) = BinUpper(bit - 8)
        Next
        BinVal(0) = 0
        MonToDec2 = binarytodec(BinVal)
    End Function

    ''' <summary>
    ''' Each entry is weighted by 2 to the power of its index, so index 0 is the least significant
    ''' bit. Entries are expected to be 0 or 1, and arrays of any length are summed.
    ''' </summary>
    Function binarytodec(ByVal BinValue() As Integer) As Double
        Dim u As Integer
        Dim TotalValue As Double
        TotalValue = 0
        For u = LBound(BinValue) To UBound(BinValue)
            TotalValue = TotalValue + ((2 ^ u) * BinValue(u))
        Next
        binarytodec = TotalValue
    End Function
    ''' <summary>
    ''' Returns bits with the least significant at index 0: eight entries for inputs below 256,
    ''' sixteen from 256 up. Zero yields eight zeros because topbit stays 0.
    ''' </summary>
    Function dectobinary(ByRef DecValue As Integer) As Integer()
        Dim powers(15) As Double
        Dim a As Integer
        Dim remaining As Double
        Dim bits(15) As Integer
        Dim topbit As Integer
        remaining = DecValue
        For a = LBound(powers) To UBound(powers)
            powers(a) = 2 ^ a
        Next
        ' topbit ends as the index of the highest power not above DecValue; for 5 it is 2.
        For a = LBound(powers) To UBound(powers)
            If DecValue >= powers(a) Then topbit = a
        Next
        If topbit < 8 Then
            ReDim bits(7)
        Else
            ReDim bits(15)
        End If
        ' Powers are subtracted greedily from topbit down. For 5, the powers 4 and 1 are taken,
        ' giving 1, 0, 1 at indexes 0 to 2, and the entries above stay zero from ReDim.
        For a = topbit To LBound(bits) Step -1
            If remaining = powers(a) Or remaining > powers(a) Then
                bits(a) = 1
            Else
                bits(a) = 0
            End If
            If bits(a) = 1 Then remaining = remaining - powers(a)
        Next
        dectobinary = bits
    End Function
    ''' <summary>
    ''' Only Value(0) and Value(1) are read, and tmpvalue(2) stays zero. The result is therefore
    ''' Value(0) + 2 * Value(1), which is 0 to 3 for a bit array.
    ''' </summary>
    Function CutTo2(ByRef Value() As Integer) As Integer
        Dim tmpvalue(2) As Integer
        tmpvalue(0) = Value(0)
        tmpvalue(1) = Value(1)
        CutTo2 = binarytodec(tmpvalue)
    End Function
    ''' <summary>
    ''' Returns digits unchanged only if every character is a digit or A-F in either case. Otherwise
    ''' it returns "00", which also happens for an empty string because the loop never runs.
    ''' </summary>
    Function checkvalue(ByRef digits As String) As String
        Dim h As Integer
        Dim character As String
        Dim result As Boolean
        For h = 1 To Len(digits)
            character = Mid(digits, h, 1)
            ' IsNumeric sets the flag for decimal digits; the Select Case then raises it for A to
            ' F in either case, and Case Else leaves IsNumeric's answer.
            result = IsNumeric(character)
            Select Case character
                Case "A"
                    result = True
                Case "B"
                    result = True
                Case "C"
                    result = True
                Case "D"
                    result = True
                Case "E"
                    result = True
                Case "F"
                    result = True
                Case "a"
                    result = True
                Case "b"
                    result = True
                Case "c"
                    result = True
                Case "d"
                    result = True
                Case "e"
                    result = True
                Case "f"
                    result = True
                Case Else
            End Select
            ' Leaving at the first rejected character keeps result False, so the whole string is
            ' replaced.
            If Not result Then
                Exit For
            End If
        Next h
        If Not result Then
            checkvalue = "00"
        Else
            checkvalue = digits
        End If
    End Function
    ''' <summary>
    ''' Computes ((Pos + R11) * R20 + r12) / 1000. Both r12 and R20 are scaled by 1 plus a linear
    ''' and a squared term in Ctemp - 25, so Rconst needs at least seven entries.
    ''' </summary>
    Function CalRVal(ByRef Pos As Byte, ByRef Rconst() As Double, ByRef Ctemp As Double) As Double
        Dim R11, r12, R20, R21, REquv As Double
        R11 = 4.5680475
        R21 = Rconst(3) + Rconst(4)
        ' At Ctemp = 25 both correction factors are 1. With Pos 100, Rconst(3) + Rconst(4) = 50
        ' and Rconst(0) = 200, the result is (104.5680475 * 50 + 200) / 1000 ≈ 5.4284.
        r12 = Rconst(0) * (1 + (Rconst(1) * (Ctemp - 25)) + (Rconst(2) * ((Ctemp - 25) ^ 2)))
        R20 = R21 * (1 + (Rconst(5) * (Ctemp - 25)) + (Rconst(6) * ((Ctemp - 25) ^ 2)))
        REquv = (((Pos + R11) * R20) + r12) / 1000
        CalRVal = REquv
    End Function
    ''' <summary>
    ''' This uses the same formula and constants as CalRVal, so the two return identical values for
    ''' identical inputs.
    ''' </summary>
    Function CalVOIVal(ByRef Pos As Byte, ByRef Rconst() As Double, ByRef Ctemp As Double) As Double
        Dim R11, r12, R20, R21, REquv As Double
        R11 = 4.5680475
        R21 = Rconst(3) + Rconst(4)

        r12 = Rconst(0) * (1 + (Rconst(1) * (Ctemp - 25)) + (Rconst(2) * ((Ctemp - 25) ^ 2)))
        R20 = R21 * (1 + (Rconst(5) * (Ctemp - 25)) + (Rconst(6) * ((Ctemp - 25) ^ 2)))
        REquv = (((Pos + R11) * R20) + r12) / 1000
        CalVOIVal = REquv
    End Function

End Module
