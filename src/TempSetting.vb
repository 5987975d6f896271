' Edits a 72-entry temperature table in device registers. Entry i stands for -40 + 2*i deg C and
' lives at register 80h + i, in the page selected through 7Fh: page 2 when MODAPD is set, page 3
' otherwise. ReadValues reads the whole table into the values list, in the display form chosen by
' ComboBox1. CAL (EQCAL_Click) computes bytes for the selected entries from the equation chosen by
' ComboBox2 into calvalue, and Fill (EQFILL_Click) writes them back; Button2 instead writes one
' constant from TextBox1 to every selected entry. Any change of selection clears the results and
' disables Fill, so CAL must run again before Fill.
Option Explicit On
Public Class TempSetting
    ''' <summary>
    ''' Results of the last CAL, in the order of values.SelectedIndices at that time. EQFILL_Click
    ''' pairs calvalue(i) with SelectedIndices(i), so that selection must not change between CAL and
    ''' Fill.
    ''' </summary>
    Public calvalue() As Byte
    ''' <summary>
    ''' True while TextBox1 takes hex input; set by RadioButton1_CheckedChanged.
    ''' </summary>
    Public HEXDEC As Boolean
    Private Sub TempSetting_unLoad(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Re-enables frmMain.UpdateT when this form closes.
            frmMain.UpdateT.Enabled = True
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub
    Private Sub TempSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting ComboBox1 here raises its change handler, which also calls ReadValues, so
            ' the table can be read more than once on load.
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
            RadioButton1.Checked = True
            ReadValues()
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try

    End Sub
    Private Sub ReadValues()
        Dim table, tries As Integer
        Dim regvalue() As Byte
        Try
            values.Items.Clear()
            'read all values
            If MODAPD Then
                table = 2
            Else
                table = 3
            End If
            Do
                ' Write the page number to register 7Fh and repeat until the device reads it back,
                ' so the following reads and writes at 80h and up reach the page chosen by MODAPD
                ' (2 or 3). The loop gives up after ten tries.
                tries += 1
                If tries > 10 Then Throw New System.IO.IOException("Table " & table & " could not be selected: 7Fh did not read back.")
                frmMain.Writebyte(RD22r2m1, &H7F, CByte(table))
            Loop Until frmMain.Readbyte(RD22r2m1, &H7F) = CByte(table)
            ' One packet read of all 72 bytes, from 80h to C7h (128 + 71 = 199 = C7h).
            regvalue = frmMain.readpacket(RD22r2m1, &H80, 72)

            For i = 0 To 71
                ' Each row shows the entry temperature, its register and its value, for example i
                ' = 0 gives -40C at 80h and i = 71 gives 102C at C7h. Modes 0 and 1 show register
                ' and value in hex or in decimal. Modes 2 and 3 show the value as ohms.
                Select Case ComboBox1.SelectedIndex
                    Case 0
                        values.Items.Add("  " & Str((-40) + (2 * i)) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & Hex(regvalue(i)) & "h")
                    Case 1
                        values.Items.Add("  " & Str((-40) + (2 * i)) & "C" & vbTab & Str(&H80 + i) & vbTab & Str(regvalue(i)))
                    Case 2
                        values.Items.Add("  " & Str((-40) + (2 * i)) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & ohms(regvalue(i), i))
                    Case 3
                        values.Items.Add("  " & Str((-40) + (2 * i)) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & ohms(regvalue(i), i))
                End Select
            Next
        Catch ex As Exception
            frmMain.HandleException(Name, ex)

        End Try
    End Sub

    ''' <summary>
    ''' Turns a table byte into a resistance string through CalRVal, using RCal0 when MODAPD is set
    ''' and RCal1 otherwise. The index is the table position, turned into the entry temperature.
    ''' Mode 3 adds a fixed offset (18 or 0.1), mode 2 returns the bare value, and any other mode
    ''' returns 0.
    ''' </summary>
    Private Function ohms(ByRef Dec As Byte, ByRef index As Byte) As String
        Dim rp, TR As Double
        Try
            rp = 1 + 0.2 * Dec
            ' TR is the temperature of that table entry in deg C.
            TR = (-40) + (index * 2)
            If ComboBox1.SelectedIndex = 3 Then 'calculate total pin resitance
                If MODAPD Then
                    Return Format(Str(CalRVal(Dec, RCal0, TR) + 18), "fixed")
                Else
                    Return Format(Str(CalRVal(Dec, RCal1, TR) + 0.1), "fixed")
                End If
            End If
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
        ' Reached for every mode but 3, and for mode 3 only after an exception was handled above.
        If ComboBox1.SelectedIndex = 2 Then ' calculate ohms
            If MODAPD Then
                Return Format(Str(CalRVal(Dec, RCal0, TR)), "fixed")
            Else
                Return Format(Str(CalRVal(Dec, RCal1, TR)), "fixed")
            End If
        Else
            Return 0
        End If
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The calculated list is cleared because its display form depends on ComboBox1. The
            ' table is then reread in the new form.
            CALVAL.Items.Clear()
            ReadValues()
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub

    Private Sub SelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button1.Click
        Try
            ' Sets each of the 72 indices as selected in turn. Each change raises
            ' values_SelectedIndexChanged, which clears the results and disables Fill.
            For i = 0 To 71
                values.SelectedIndex = i
            Next
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' Only shows the equation and whether C is needed. EQCAL_Click reads ComboBox2 again
            ' to pick the formula.
            Select Case ComboBox2.SelectedIndex
                Case 0
                    EQFRAME.Text = "Linear Ramp"
                    CTXT.Visible = False
                    CVAL.Visible = False
                    EQTXT.Text = "Data Values = A + B*TEMP"
                Case 1
                    EQFRAME.Text = "Power Function"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    EQTXT.Text = "Data Values = A + B*TEMP^C"
                Case 2
                    EQFRAME.Text = "Polynomial"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    EQTXT.Text = "Data Values = A + B*TEMP + C*TEMP^2"
            End Select
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub
    
    Private Sub EQCAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EQCAL.Click
        Dim pos(), tempv(), datavalue(), cnt As Integer
        Dim errored() As Boolean
        Dim clamped As Boolean
        Dim A, B, C As Double
        Try
            clamped = False
            ' Fill stays off until this CAL has calculated every value, so an early exit or a
            ' coefficient that is no number never leaves Fill writing old or zeroed values.
            EQFILL.Enabled = False
            cnt = values.SelectedIndices.Count
            CALVAL.Items.Clear()
            If cnt >= 1 Then
                ' The arrays get cnt + 1 slots, of which indices 0 to cnt - 1 are used.
                ReDim pos(cnt), tempv(cnt), datavalue(cnt), errored(cnt), calvalue(cnt)
                'set default values
                For i = 0 To cnt - 1
                    pos(i) = values.SelectedIndices(i)
                    ' Temperature of the entry; for example, position 10 gives 10*2 - 40 = -20 C.
                    tempv(i) = (pos(i) * 2) - 40
                    errored(i) = False
                Next i
            Else
                CALVAL.Items.Add("No Items Are Selected")
                Exit Sub
            End If
            'make sure the input data is valid
            If AVAL.Text = "" Or BVAL.Text = "" Or (CVAL.Text = "" And CVAL.Visible = True) Then
                CALVAL.Items.Add("No Input Values Provided")
                Exit Sub
            End If
            'calculate the values
            A = AVAL.Text
            B = BVAL.Text
            If ComboBox2.SelectedIndex = 1 Then
                C = CVAL.Text
            End If
            If ComboBox2.SelectedIndex = 2 Then
                C = CVAL.Text
            End If
            For i = 0 To cnt - 1
                Select Case ComboBox2.SelectedIndex
                    Case 0
                        ' CInt rounds to the nearest integer; for example, A = 100 and B = 0.5 at
                        ' -40 C give 100 - 20 = 80.
                        datavalue(i) = CInt(A + tempv(i) * B)
                    Case 1
                        ' The exponent is first rounded to an integer by CInt, so a negative
                        ' temperature is raised only to whole powers; for example, C = 2.6 uses 3.
                        datavalue(i) = CInt(A + B * (tempv(i) ^ CInt(C)))
                    Case 2
                        datavalue(i) = CInt(A + tempv(i) * B + (tempv(i) ^ 2) * C)
                End Select

                ' Results outside a byte are clamped and flagged; for example, A = 300 with B = 0
                ' stores 255 and marks that row.
                If datavalue(i) > 255 Then
                    datavalue(i) = 255
                    errored(i) = True
                End If

                If datavalue(i) < 0 Then
                    datavalue(i) = 0
                    errored(i) = True
                End If

                calvalue(i) = datavalue(i)
            Next i
            ' Fill writes from calvalue, which now holds a value for every selected entry.
            EQFILL.Enabled = True
            For i = 0 To cnt - 1
                Select Case ComboBox1.SelectedIndex
                    Case 0
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Hex(calvalue(i)) & "h")
                    Case 1
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Str(calvalue(i)))
                    Case 2
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Str(ohms(calvalue(i), pos(i))) & "kOhms")
                    Case 3
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Str(ohms(calvalue(i), pos(i))) & "kOhms")
                End Select

                ' Flagged rows are selected in CALVAL so they stand out, and one message below
                ' covers all of them.
                If errored(i) Then
                    CALVAL.SelectedIndices.Add(i)
                    clamped = True
                End If
            Next
            If clamped Then MsgBox("Highlighted values were forced within the range: 0 to 255")
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' Converts the text to the new base so the value stays the same: decimal 200 becomes
            ' C8, and C8 becomes 200.
            If RadioButton1.Checked = True Then
                HEXDEC = True
                TextBox1.MaxLength = 2
                TextBox1.Text = Hex(TextBox1.Text)
                Label6.Text = "(00 to FF)"
            Else
                HEXDEC = False
                TextBox1.MaxLength = 3
                TextBox1.Text = Str(CInt("&h" & TextBox1.Text))
                Label6.Text = "(0 to 255)"
            End If
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub

    Private Sub VAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CVAL.TextChanged, BVAL.TextChanged, AVAL.TextChanged
        Dim curtext, sto As String, cnt, txtlen As Integer, ok, found As Boolean
        Try
            ' Checks each character: digits, the first '.' and a leading '-' pass, and anything
            ' else clears the whole box. Clearing raises this handler again with empty text, which
            ' passes.
            curtext = CType(sender, TextBox).Text : txtlen = Len(curtext) : ok = False
            found = False
            For cnt = 1 To txtlen
                sto = Mid(curtext, cnt, 1)
                ok = IsNumeric(sto)
                If sto = "." And Not found Then
                    ok = True : found = True
                End If
                If sto = "-" And cnt = 1 Then
                    sto = CType(sender, TextBox).Name
                    ' A leading '-' in C is refused for the power function, with a message.
                    If sto = "CVAL" And ComboBox2.SelectedIndex = 1 Then
                        ok = False
                        MsgBox("Negative Values Are Not Allowed in Power Functions")
                    Else
                        ok = True
                    End If
                    
                End If
                If Not ok Then
                    CType(sender, TextBox).Text = ""
                End If
            Next
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub

    Private Sub EQFILL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EQFILL.Click
        Dim regvalue(8) As Byte, table, samples, tries As Integer
        Try
            If MODAPD Then
                table = 2
            Else
                table = 3
            End If
            ' Selects the table page the same way ReadValues does, before any write.
            Do
                tries += 1
                If tries > 10 Then Throw New System.IO.IOException("Table " & table & " could not be selected: 7Fh did not read back.")
                frmMain.Writebyte(RD22r2m1, &H7F, CByte(table))
            Loop Until frmMain.Readbyte(RD22r2m1, &H7F) = CByte(table)
            samples = values.SelectedIndices.Count

            'write selected data using packet write
            If samples = 0 Then
                Exit Sub
            Else
                CALVAL.Items.Clear()
                CALVAL.Items.Add("Please Waite.")
                CALVAL.Items.Add("values are being written to memory")
                EQFILL.Enabled = False
                ' DoEvents lets the wait message paint before the writes run.
                Application.DoEvents()
            End If
            ' SelectedIndices lists indices in ascending order, so with all 72 selected
            ' calvalue(k) belongs to entry k. Packet i takes calvalue(8*i) to calvalue(8*i+7) and
            ' goes to 128 + 8*i; for example, i = 2 writes calvalue(16..23) at 90h.
            If samples = 72 Then
                'perform a packet write
                CALVAL.Items.Clear()
                For i = 0 To 8
                    For k = 0 To 7
                        regvalue(k) = calvalue(k + i * 8)
                    Next k
                    frmMain.WritePacket(RD22r2m1, 128 + i * 8, regvalue)
                Next i
            Else
                ' Otherwise each selected entry is written alone, at 128 plus its list index,
                ' pairing it with calvalue in the order CAL filled it.
                For i = 0 To samples - 1
                    frmMain.Writebyte(RD22r2m1, 128 + values.SelectedIndices(i), calvalue(i))
                Next i
            End If
            ' Rereading shows what the device now holds.
            ReadValues()
            CALVAL.Items.Clear()
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub

    
    Private Sub values_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles values.SelectedIndexChanged
        ' Calculated values belong to the old selection, so they are cleared and Fill waits for
        ' the next CAL.
        CALVAL.Items.Clear()
        EQFILL.Enabled = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim tempvalue As Byte, regvalue(8) As Byte, table, samples, tries As Integer, i As Integer
        Try
            If MODAPD Then
                table = 2
            Else
                table = 3
            End If
            Do
                tries += 1
                If tries > 10 Then Throw New System.IO.IOException("Table " & table & " could not be selected: 7Fh did not read back.")
                frmMain.Writebyte(RD22r2m1, &H7F, CByte(table))
            Loop Until frmMain.Readbyte(RD22r2m1, &H7F) = CByte(table)
            samples = values.SelectedIndices.Count
            If samples = 0 Then MsgBox("No Memory Locations were Selected") : Exit Sub
            CALVAL.Items.Clear()
            CALVAL.Items.Add("Please Waite.")
            CALVAL.Items.Add("values are being written to memory")
            Application.DoEvents()
            ' TextBox1 holds decimal while RadioButton1 is off and hex while it is on; for
            ' example, FF in hex mode becomes 255.
            If Not RadioButton1.Checked Then
                tempvalue = CByte(TextBox1.Text)
            Else
                tempvalue = CByte("&h" & TextBox1.Text)
            End If
            ' The same byte fills the eight-byte packet used for block writes.
            For i = 0 To 7
                regvalue(i) = tempvalue
            Next i
            ' With all 72 entries selected, nine packets go to 80h, 88h and so on up to C0h.
            ' Otherwise each entry gets its own write.
            If samples = 72 Then
                'perform a packet write
                CALVAL.Items.Clear()
                For i = 0 To 8
                    frmMain.WritePacket(RD22r2m1, 128 + i * 8, regvalue)
                Next i
            Else
                'do direct memory write for each value
                For i = 0 To samples - 1
                    frmMain.Writebyte(RD22r2m1, 128 + values.SelectedIndices(i), tempvalue)
                Next i
            End If
            ReadValues()
            CALVAL.Items.Clear()
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim s, tz As String
        Try
            ' Hex mode passes the text through checkvalue and writes the result back.
            If RadioButton1.Checked Then
                s = checkvalue(TextBox1.Text)
                TextBox1.Text = s
            Else
                ' Decimal mode forces the text to a number from 0 to 255, runs its hex form
                ' through checkvalue and shows the result in decimal again; for example, 300
                ' becomes 255. Each assignment to Text raises this handler again.
                If Not IsNumeric(TextBox1.Text) Then TextBox1.Text = "00"
                If CInt(TextBox1.Text) > 255 Then TextBox1.Text = "255"
                tz = Hex(CInt(TextBox1.Text))
                s = checkvalue(tz)
                TextBox1.Text = CInt("&h" & s)
            End If
        Catch ex As Exception
            frmMain.HandleException(Name, ex)
        End Try
    End Sub
End Class
