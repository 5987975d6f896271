''' <summary>
''' Reads a lookup table from a DS1863 through frmMain, either the APC table (36 entries) or the
''' modulation table (72 entries), depending on APCMOD. Each entry is listed with its temperature
''' and address. New values can come from an equation over the selected temperatures (CAL), or one
''' typed byte can be written to every selected entry. ReadValues, Fill and the fixed-value write
''' each select the table at 7Fh and check the read-back first, and both write paths reread the
''' table afterwards. CAL stores its results in calvalue in the order of values.SelectedIndices, and
''' Fill writes them back in that same order. Any change of selection therefore clears the results
''' and turns Fill off until the next CAL.
''' </summary>
Public Class DS1863Setting
    ''' <summary>
    ''' Holds the bytes computed by CAL, where element i belongs to the i-th selected entry at that
    ''' time. ReDim gives it one spare element at the end, which is never written.
    ''' </summary>
    Public calvalue() As Byte
    ''' <summary>
    ''' True while RadioButton1 is checked, meaning TextBox1 holds a hex value.
    ''' </summary>
    Public HEXDEC As Boolean
    Private Sub DS1863Setting_unLoad(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            frmMain.UpdateT.Enabled = True
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try

    End Sub

    Private Sub DS1863Setting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' ComboBox1 picks the units of the list: 0 shows hex, 1 shows decimal and 2 shows
            ' values converted through VOI. Moving from no selection to 0 also raises
            ' ComboBox1_SelectedIndexChanged, which runs ReadValues as well.
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
            ' Checking RadioButton1 starts TextBox1 in hex entry with a two-character limit.
            RadioButton1.Checked = True
            ReadValues()
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the values list from the device, one line per table entry: temperature, address,
    ''' then the raw or converted value. Any failure, including a table that will not select, goes
    ''' to HandleException and can leave the list partly filled.
    ''' </summary>
    Private Sub ReadValues()
        Dim i, tries As Integer
        Dim regvalue() As Byte
        Try
            values.Items.Clear()
            If APCMOD Then
                i = 5
            Else
                i = 4
            End If
LOOP1:
            ' The table number (5 with APCMOD, else 4) is written at 7Fh of the DS1863 and must
            ' read back unchanged before the entries from 80h are read or written. The loop
            ' repeats until it does, and gives up after ten tries.
            frmMain.Writebyte(RD22r3, &H7F, CByte(i))
            If frmMain.Readbyte(RD22r3, &H7F) <> CByte(i) Then
                tries += 1
                If tries = 10 Then Throw New System.IO.IOException("Table " & i & " could not be selected: 7Fh did not read back.")
                GoTo LOOP1
            End If
            If APCMOD Then
                ' APC table: 36 bytes from 80h to A3h, covering -40 to 100 degrees in steps of 4.
                regvalue = frmMain.readpacket(RD22r3, &H80, 36)
                i = 0
                Do
                    Select Case ComboBox1.SelectedIndex
                        Case 0
                            ' Example: i = 10 gives " 0C", 8Ah and the byte in hex; Str puts a
                            ' leading space before non-negative numbers.
                            values.Items.Add("  " & Str(i * 4 - 40) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & Hex(regvalue(i)) & "h")
                        Case 1
                            values.Items.Add("  " & Str(i * 4 - 40) & "C" & vbTab & Str(&H80 + i) & vbTab & Str(regvalue(i)))
                        Case 2
                            values.Items.Add("  " & Str(i * 4 - 40) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & VOI(regvalue(i), i))
                    End Select
                    i += 1
                Loop Until i >= 36
            Else
                ' Modulation table: 72 bytes from 80h to C7h, covering -40 to 102 degrees in steps
                ' of 2.
                regvalue = frmMain.readpacket(RD22r3, &H80, 72)
                i = 0
            Do
                Select Case ComboBox1.SelectedIndex
                    Case 0
                        values.Items.Add("  " & Str(i * 2 - 40) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & Hex(regvalue(i)) & "h")
                    Case 1
                        values.Items.Add("  " & Str(i * 2 - 40) & "C" & vbTab & Str(&H80 + i) & vbTab & Str(regvalue(i)))
                    Case 2
                        values.Items.Add("  " & Str(i * 2 - 40) & "C" & vbTab & Hex(&H80 + i) & "h" & vbTab & VOI(regvalue(i), i))
                End Select
                i += 1
            Loop Until i >= 72
            End If
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Converts the raw byte Dec at table position index through CalVOIVal, using the entry's
    ''' temperature and RCal0 for the APC table or RCal1 otherwise. It converts only when ComboBox1
    ''' shows index 2, and returns "0" otherwise or after a reported error.
    ''' </summary>
    Private Function VOI(ByRef Dec As Byte, ByRef index As Byte) As String
        Dim t As Double
        Try
            ' Entries step 4 degrees in the APC table and 2 in the modulation table.
            t = (-40) + (index * If(APCMOD, 4, 2))
            If ComboBox1.SelectedIndex = 2 Then
                If APCMOD Then
                    Return Format(Str(CalVOIVal(Dec, RCal0, t)), "fixed")
                Else
                    Return Format(Str(CalVOIVal(Dec, RCal1, t)), "fixed")
                End If
            Else
                ' The Integer 0 becomes the string "0" on return.
                Return 0
            End If
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
        Return 0
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Results already listed were formatted in the old units, so they are cleared before
            ' the table is reread in the new ones.
            CALVAL.Items.Clear()
            ReadValues()
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets SelectedIndex to each row in turn, so it selects every row only if the list allows
    ''' multiple selection. Each step raises values_SelectedIndexChanged, which clears results and
    ''' turns Fill off.
    ''' </summary>
    Private Sub SelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button1.Click
        Try
            Dim i As Integer
            For i = 0 To values.Items.Count - 1
                values.SelectedIndex = i
            Next
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            ' The index picks the equation form; C, D and E inputs are shown only for forms that
            ' use them, and CAL reads only the coefficients its form needs.
            Select Case ComboBox2.SelectedIndex
                Case 0 'linear
                    EQFRAME.Text = "Linear Ramp"
                    CTXT.Visible = False
                    CVAL.Visible = False
                    DVAL.Visible = False
                    dtxt.Visible = False
                    EVAL.Visible = False
                    Etxt.Visible = False
                    EQTXT.Text = "Data Values = A + B*TEMP"

                Case 1 ' power
                    EQFRAME.Text = "Power Function"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    DVAL.Visible = False
                    dtxt.Visible = False
                    EVAL.Visible = False
                    Etxt.Visible = False
                    EQTXT.Text = "Data Values = A + B*TEMP^C"
                Case 2
                    EQFRAME.Text = "Polynomial"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    DVAL.Visible = False
                    dtxt.Visible = False
                    EVAL.Visible = False
                    Etxt.Visible = False
                    EQTXT.Text = "Data Values = A + B*TEMP + C*TEMP^2"

                Case 3 '3rd order with d
                    EQFRAME.Text = "Polynomial n3"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    DVAL.Visible = True
                    dtxt.Visible = True
                    EVAL.Visible = False
                    Etxt.Visible = False
                    EQTXT.Text = "Data Values = A + B*T + C*T^2 + D*T^3"
                Case 4
                    EQFRAME.Text = "Polynomial n4"
                    CTXT.Visible = True
                    CVAL.Visible = True
                    DVAL.Visible = True
                    dtxt.Visible = True
                    EVAL.Visible = True
                    Etxt.Visible = True
                    EQTXT.Text = "Data Values = A + B*T + C*T^2 + D*T^3 + E*T^4"
            End Select
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Turns the selected rows into temperatures and evaluates the chosen equation at each one.
    ''' Each result is rounded and clamped to a byte and stored in calvalue. The results are listed
    ''' in the chosen units, and any clamped result is highlighted.
    ''' </summary>
    Private Sub EQCAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EQCAL.Click
        Dim clamped, warned() As Boolean
        Dim sindex(), tempv(), datavalue(), i, sele As Integer
        Dim A, B, C, EE As Double
        Dim D As Double
        Try
            clamped = False
            sele = values.SelectedIndices.Count
            ' Fill stays off until this CAL has calculated every value, so an early exit or a
            ' coefficient that is no number never leaves Fill writing old or zeroed values.
            EQFILL.Enabled = False

            CALVAL.Items.Clear()
            If sele >= 1 Then
                ' Arrays get sele + 1 elements; only 0 to sele - 1 are used.
                ReDim sindex(sele)
                ReDim tempv(sele)
                ReDim datavalue(sele)
                ReDim warned(sele)
                ReDim calvalue(sele)
                For i = 0 To sele - 1
                    ' SelectedIndices order fixes the pairing: calvalue(i) is for row sindex(i),
                    ' and Fill relies on this same order.
                    sindex(i) = values.SelectedIndices(i)
                    ' The temperature is -40 + 4 * index in the APC table and -40 + 2 * index in
                    ' the modulation table, so index 10 gives 0 or -20.
                    tempv(i) = If(APCMOD, 4, 2) * sindex(i) - 40
                    warned(i) = False
                Next
            Else
                CALVAL.Items.Add("No Items Are Selected")
                Exit Sub
            End If
            ' Only A, B and a visible C are checked for blank. An empty D or E, or text such as
            ' "-" alone, makes CDbl throw; the error is reported and Fill stays off.
            If (AVAL.Text = "") Or (BVAL.Text = "") Or (CVAL.Text = "" And CVAL.Visible = True) Then
                CALVAL.Items.Add("No Input Values Provided")
                Exit Sub
            End If
            A = CDbl(AVAL.Text)
            B = CDbl(BVAL.Text)
            If ComboBox2.SelectedIndex >= 3 Then
                D = CDbl(DVAL.Text)
            End If
            If ComboBox2.SelectedIndex = 4 Then
                EE = CDbl(EVAL.Text)
            End If

            ' C is read for both the power and the polynomial forms.
            If ComboBox2.SelectedIndex = 1 Then
                C = CDbl(CVAL.Text)
            End If
            If ComboBox2.SelectedIndex >= 2 Then
                C = CDbl(CVAL.Text)
            End If
            For i = 0 To sele - 1

                Select Case ComboBox2.SelectedIndex
                    Case 0
                        ' datavalue is Integer, so each Double result is rounded to the nearest
                        ' whole number (ties to even) before clamping. Example: A=100, B=1.5 at
                        ' -20 gives 70.
                        datavalue(i) = A + tempv(i) * B
                    Case 1
                        ' The exponent is rounded to an Integer (ties to even), so C = 2.5 acts as
                        ' 2. Example: A = 10, B = 0.01, C = 2 at -20 gives 10 + 0.01 × 400 = 14.
                        datavalue(i) = A + B * (tempv(i) ^ CInt(C))
                    Case 2
                        ' Example: A = 0, B = 0, C = 0.1 at -20 gives 0.1 × 400 = 40.
                        datavalue(i) = A + tempv(i) * B + tempv(i) ^ 2 * C
                    Case 3
                        datavalue(i) = A + tempv(i) * B + tempv(i) ^ 2 * C + tempv(i) ^ 3 * D
                    Case 4
                        ' A result outside the Integer range raises OverflowException on
                        ' assignment, before the clamp, and is reported with Fill left off.
                        datavalue(i) = A + tempv(i) * B + tempv(i) ^ 2 * C + tempv(i) ^ 3 * D + tempv(i) ^ 4 * EE
                End Select
                ' Each clamped value is flagged so its row can be highlighted; for example, 300 is
                ' stored as 255 and -5 as 0.
                If datavalue(i) > 255 Then
                    datavalue(i) = 255
                    warned(i) = True
                End If
                If datavalue(i) < 0 Then
                    datavalue(i) = 0
                    warned(i) = True
                End If
                calvalue(i) = datavalue(i)
            Next
            ' Enabled only here, after every selected value has been calculated and clamped.
            EQFILL.Enabled = True
            For i = 0 To sele - 1
                Select Case ComboBox1.SelectedIndex 'which units to write
                    Case 0
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Hex(calvalue(i)) & "h")
                    Case 1
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Str(calvalue(i)))
                    Case 2
                        ' VOI receives the table position, not the temperature, and computes the
                        ' temperature itself.
                        CALVAL.Items.Add(Str(tempv(i)) & vbTab & Str(calvalue(i)) & vbTab & Str(VOI(calvalue(i), sindex(i))) & "kOhms")
                End Select
                If warned(i) Then
                    ' Rows are added in selection order, so row i of CALVAL matches warned(i).
                    CALVAL.SelectedIndices.Add(i)
                    clamped = True
                End If
            Next
            If clamped Then MsgBox("Highlighted values were forced within the range: 0 to 255")
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Converts the current entry when the mode changes. Example: "255" becomes "FF" in hex mode,
    ''' and "FF" becomes " 255" in decimal mode through the &amp;h prefix.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            If RadioButton1.Checked Then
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
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Checks AVAL, BVAL and CVAL one character at a time. Digits, a single decimal point and a
    ''' leading minus are kept; any other character clears the whole box. For example, "1.2.3" and
    ''' "5-" are cleared, while "-5" and "0.5" are kept. A negative C is refused while the power
    ''' form is chosen.
    ''' </summary>
    Private Sub VAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVAL.TextChanged, BVAL.TextChanged, CVAL.TextChanged
        Dim t As String
        Dim i, l As Integer
        Dim C As String
        Dim ok As Boolean
        Try
            t = CType(sender, TextBox).Text
            l = Len(t)
            ok = False
            Dim deci As Boolean = False
            For i = 1 To l
                C = Mid(t, i, 1)
                ok = IsNumeric(C)
                If C = "." And Not deci Then
                    ok = True
                    deci = True
                End If
                If C = "-" And i = 1 Then
                    C = CType(sender, TextBox).Name
                    If C = "CVAL" And ComboBox2.SelectedIndex = 1 Then
                        ok = False
                        MsgBox("Negative Values Are Not Allowed in Power Functions")
                    Else
                        ok = True
                    End If

                End If
                ' Clearing the box raises TextChanged again with empty text, and that pass has no
                ' characters to check.
                If Not ok Then CType(sender, TextBox).Text = ""
            Next
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the calvalue bytes from the last CAL to the selected entries, then rereads the table.
    ''' Because a selection change disables Fill, calvalue(i) still matches SelectedIndices(i) here.
    ''' </summary>
    Private Sub EQFILL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EQFILL.Click
        Dim i, sele, tries As Integer
        Try
            If APCMOD Then
                i = 5
            Else
                i = 4
            End If
LOOP1:
            frmMain.Writebyte(RD22r3, &H7F, CByte(i))
            If frmMain.Readbyte(RD22r3, &H7F) <> CByte(i) Then
                tries += 1
                If tries = 10 Then Throw New System.IO.IOException("Table " & i & " could not be selected: 7Fh did not read back.")
                GoTo LOOP1
            End If
            sele = values.SelectedIndices.Count
            If sele = 0 Then Exit Sub
            CALVAL.Items.Clear()
            CALVAL.Items.Add("Please Waite.")
            CALVAL.Items.Add("values are being written to memory")

            EQFILL.Enabled = False
            ' Lets the wait message paint before the writes hold up the UI thread.
            System.Windows.Forms.Application.DoEvents()

            For i = 0 To sele - 1
                ' The entry's address is 80h plus its row, so row 10 goes to 8Ah.
                frmMain.Writebyte(RD22r3, 128 + values.SelectedIndices(i), calvalue(i))
            Next
            ' The reread list shows what the device now holds, and Fill stays off until the next
            ' CAL.
            ReadValues()
            CALVAL.Items.Clear()
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub

    Private Sub values_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles values.SelectedIndexChanged
        ' A new selection no longer matches the order of calvalue, so the calculated list is
        ' cleared and Fill waits for the next CAL.
        CALVAL.Items.Clear()
        EQFILL.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes the one byte typed in TextBox1 to every selected entry, reading it as hex when
    ''' RadioButton1 is checked. For example, "FF" gives 255. Text that is not a byte makes CByte
    ''' throw, the error is reported, and nothing is written.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fillval As Byte
        Dim i, sele, tries As Integer
        Try
            If APCMOD Then
                i = 5
            Else
                i = 4
            End If
LOOP1:
            frmMain.Writebyte(RD22r3, &H7F, CByte(i))
            If frmMain.Readbyte(RD22r3, &H7F) <> CByte(i) Then
                tries += 1
                If tries = 10 Then Throw New System.IO.IOException("Table " & i & " could not be selected: 7Fh did not read back.")
                GoTo LOOP1
            End If
            sele = values.SelectedIndices.Count
            If sele = 0 Then
                MsgBox("No Memory Locations were Selected")
                Exit Sub
            End If
            CALVAL.Items.Clear()

            CALVAL.Items.Add("Please Waite.")
            CALVAL.Items.Add("values are being written to memory")
            System.Windows.Forms.Application.DoEvents()
            If Not RadioButton1.Checked Then
                fillval = CByte(TextBox1.Text)
            Else
                fillval = CByte("&h" & TextBox1.Text)
            End If

            For i = 0 To sele - 1
                frmMain.Writebyte(RD22r3, 128 + values.SelectedIndices(i), fillval)
            Next
            ReadValues()
            CALVAL.Items.Clear()
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub

    ''' <summary>
    ''' In hex mode the text passes through checkvalue. In decimal mode, text that is not a number
    ''' becomes "00" and anything over 255 becomes "255". The value then makes a round trip through
    ''' Hex and checkvalue and back to decimal.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim a, value As String
        Try
            If RadioButton1.Checked Then
                a = checkvalue(TextBox1.Text)
                TextBox1.Text = a
            Else
                If Not IsNumeric(TextBox1.Text) Then
                    TextBox1.Text = "00"
                End If
                If CInt(TextBox1.Text) > 255 Then TextBox1.Text = "255"
                value = Hex(CInt(TextBox1.Text))
                a = checkvalue(value)
                ' The Integer result is turned back into decimal text; setting Text raises this
                ' handler again.
                TextBox1.Text = CInt("&h" & a)
            End If
        Catch ex As Exception
            frmMain.HandleException(Me.Name, ex)
        End Try
    End Sub
End Class
