' Fills the settings form from a configuration dump held in txtStatus as one unbroken string of
' hex pairs, where byte n sits at characters 2n+1 and 2n+2, counting from 1 as Mid does.
' set_config reads fixed byte offsets and writes each value into a control. Flag bytes are split
' into bits from the top down and drive check boxes and combo indexes, single bytes become numbers
' with a fixed scale or offset, and runs of bytes become text. Nothing is validated, and some
' controls are written from two different bytes, so the order of the steps decides the final
' state.
Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Decodes the whole dump in one pass. The text must contain only hex digit pairs at every
    ''' offset read, and it must reach at least character 1868, the first byte of the last name
    ''' slot. Otherwise Mid returns fewer than two characters, or a non-hex pair, and the
    ''' CInt("&amp;H" &amp; ...) conversion throws partway through. Controls written before that
    ''' point keep their new values.
    ''' </summary>
    Private Sub set_config()
        ' temp holds the byte being decoded and shrinks as each set bit is subtracted. a is the
        ' bit just extracted, and bad copies it to choose the next branch; bad is later reused as
        ' the loop counter. tip builds text values, and a1 holds a raw two-character hex pair for
        ' the gate and stop tests.
        Dim temp, a, bad As Integer, tip, a1 As String
     
        ' Byte 0 is the first flags byte. "&H" plus two hex digits converts to 0..255, so every \
        ' step in the cascade below yields 0 or 1.
        temp = CInt("&H" & Mid(txtStatus.Text, 1, 2))
        ' The final index depends on which assignment runs last: 0 by default, 1 for bit 7 of this
        ' byte, 2 for bit 1 of this byte, 3 for bit 0 of the Mode2 flags byte. When several
        ' flags are set the later one wins, so reordering these steps changes the result.
        ComboBox_vx3.SelectedIndex = 0
      
        ' Bits are peeled from the top: temp \ 128 gives bit 7; if it is 1, 128 is subtracted so
        ' temp \ 64 gives bit 6, and so on down to temp \ 1. Example: 0xA5 = 165 gives bits
        ' 1,0,1,0,0,1,0,1, which selects index 1, ticks GPRS, clears oxrana, ticks output 3, and
        ' clears vx2_proxod.
        a = temp \ 128
        bad = a
        If (a = 1) Then ComboBox_vx3.SelectedIndex = 1
        ' Bit 6 drives no control, but it still has to be subtracted here, or temp \ 32 would
        ' return 2 or 3 instead of bit 5.
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        ' With this form's implicit conversions, assigning the Integer bit to Checked turns 0 into
        ' False and 1 into True.
        CheckBox_gprs.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        ' Bit 4 is also consumed only to keep the cascade aligned for bit 3.
        bad = a
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_oxrana.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        ' The three outputs are cleared here and afterwards only ever set to True. Output 3 is set
        ' by bit 2 of this byte or bit 3 of the Mode2 flags byte; outputs 2 and 1 by bits 2
        ' and 1 of that byte. The clear has to stay before both, or ticks from the previous dump
        ' would survive.
        CheckBox_output1.Checked = False
        CheckBox_output2.Checked = False
        CheckBox_output3.Checked = False
        bad = a
        If (a = 1) Then
            ' Inside this branch bad is 1, so this only ever ticks the box; a 0 bit leaves the
            ' False set just above.
            CheckBox_output3.Checked = bad
        End If
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        ' Bit 1 runs after bit 7, so when both are set the index ends at 2, not 1.
        If (a = 1) Then ComboBox_vx3.SelectedIndex = 2
        bad = a
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        ' This bit is inverted: 1 clears the box and 0 ticks it.
        If (a = 1) Then
            CheckBox_vx2_proxod.Checked = False
        Else
            CheckBox_vx2_proxod.Checked = True
        End If

        ' Byte 1 uses the same cascade, with bit 7 going to sms8 down to bit 0 going to sms1.
        ' Example: 0x81 ticks only sms8 and sms1.
        temp = CInt("&H" & Mid(txtStatus.Text, 3, 2))
        a = temp \ 128
        bad = a
        CheckBox_sms8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_sms7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_sms6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_sms5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_sms4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_sms3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_sms2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_sms1.Checked = bad
        ' Byte 2 has the same layout, from ring8 (bit 7) down to ring1 (bit 0).
        temp = CInt("&H" & Mid(txtStatus.Text, 5, 2))
        a = temp \ 128
        bad = a
        CheckBox_ring8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_ring7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_ring6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_ring5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_ring4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_ring3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_ring2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_ring1.Checked = bad
        ' Byte 3 has the same layout for the ans boxes.
        temp = CInt("&H" & Mid(txtStatus.Text, 7, 2))
        a = temp \ 128
        bad = a
        CheckBox_ans8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_ans7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_ans6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_ans5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_ans4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_ans3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_ans2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_ans1.Checked = bad
        temp = CInt("&H" & Mid(txtStatus.Text, 9, 2))
        ' Byte 4 is used directly as an item index, so it must be below the combo's item count, or
        ' the SelectedIndex setter throws ArgumentOutOfRangeException.
        ComboBox_vx3_delay.SelectedIndex = temp
        temp = CInt("&H" & Mid(txtStatus.Text, 11, 2))
        ' Byte 5 is also used as an index and has the same range rule.
        ComboBox_vx1_delay.SelectedIndex = temp
        ' This value is stored in tenths, and / is floating division, so 231 shows as 23.1 using
        ' the current culture's decimal separator.
        temp = CInt("&H" & Mid(txtStatus.Text, 13, 2))
        TextBox_220_porog.Text = temp / 10
        ' Byte 8 is shown as a plain decimal number with no scaling.
        temp = CInt("&H" & Mid(txtStatus.Text, 17, 2))
        TextBox_balanse.Text = temp
        temp = CInt("&H" & Mid(txtStatus.Text, 19, 2))
        ' Byte 9 uses the same tenths scale as the 220 threshold, so 0x7D = 125 shows as 12.5.
        TextBox_akum_porog.Text = temp / 10
        temp = CInt("&H" & Mid(txtStatus.Text, 21, 2))
        ' Bytes 10 and 11 are stored with an offset of 128, so 0x80 shows 0, 0x6C = 108 shows -20
        ' and 0x9E = 158 shows 30. The range is -128..127.
        TextBox_Tmin_1821.Text = temp - 128
        temp = CInt("&H" & Mid(txtStatus.Text, 23, 2))
        TextBox_Tmax_1821.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 31, 2))
        ' Byte 15 is shown raw.
        TextBox_period.Text = temp


        tip = ""
        ' Bytes 17 to 21 are each appended as decimal text with no separator. Example: bytes 1,
        ' 23, 4, 0, 5 give "123405".
        temp = CInt("&H" & Mid(txtStatus.Text, 35, 2))
        tip = tip & temp
        temp = CInt("&H" & Mid(txtStatus.Text, 37, 2))
        tip = tip & temp
        temp = CInt("&H" & Mid(txtStatus.Text, 39, 2))
        tip = tip & temp
        temp = CInt("&H" & Mid(txtStatus.Text, 41, 2))
        tip = tip & temp
        temp = CInt("&H" & Mid(txtStatus.Text, 43, 2))
        tip = tip & temp
        TextBox_pulse.Text = tip
        temp = CInt("&H" & Mid(txtStatus.Text, 45, 2))
        ' Byte 22 becomes a five-digit binary string of bits 4 down to 0. Bits 7 to 5 are peeled
        ' off but not shown. Example: 0x13 gives "10011".
        tip = ""
        a = temp \ 128
        bad = a
        If (bad = 0) Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a

        If (bad = 0) Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a

        If (bad = 0) Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        ' The first digit appended is bit 4, so the string reads most significant bit first.
        tip = tip & bad

        If (bad = 0) Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        tip = tip & bad

        If (bad = 0) Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        tip = tip & bad

        If (bad = 0) Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        tip = tip & bad

        If (bad = 0) Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        tip = tip & bad
        TextBox_tx_code.Text = tip

        ' Byte 23 is the second flags byte that adds to the output boxes and ComboBox_vx3 set from
        ' byte 0.
        temp = CInt("&H" & Mid(txtStatus.Text, 47, 2))

        a = temp \ 128
        bad = a
        ' Bit 7 sets the siren box directly from the Integer bit.
        CheckBox_sirena_oxr.Checked = bad

        If (bad = 0) Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        ' Bit 6 is inverted: 1 clears the box and 0 ticks it.
        If a = 1 Then
            CheckBox_z4_24h.Checked = False
        Else
            CheckBox_z4_24h.Checked = True
        End If
        bad = a
        If (bad = 0) Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a

        If (bad = 0) Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a

        If (bad = 0) Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If

        ' Bit 3 only ever ticks output 3, so that box ends up ticked when either this bit or bit 2
        ' of byte 0 is 1.
        If (a = 1) Then
            CheckBox_output3.Checked = True
        End If
        bad = a
        If (bad = 0) Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If

        ' Bit 2 only ticks output 2; a 0 leaves the False set earlier in the method.
        If (a = 1) Then
            CheckBox_output2.Checked = True
        End If
        bad = a

        If (bad = 0) Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        ' Bit 1 only ticks output 1.
        If (a = 1) Then
            CheckBox_output1.Checked = True
        End If
        bad = a
        If (bad = 0) Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        ' Bit 0 is the last write to ComboBox_vx3, so index 3 overrides any index chosen from byte
        ' 0.
        If (a = 1) Then
            ComboBox_vx3.SelectedIndex = 3
        End If

        ' Byte 24 has the standard eight-box layout, with 24h_r8 on bit 7 and 24h_r1 on bit 0.
        temp = CInt("&H" & Mid(txtStatus.Text, 49, 2))
        a = temp \ 128
        bad = a
        CheckBox_24h_r8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_24h_r7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_24h_r6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_24h_r5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_24h_r4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_24h_r3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_24h_r2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_24h_r1.Checked = bad
        ' Byte 25 has the same layout for the test boxes.
        temp = CInt("&H" & Mid(txtStatus.Text, 51, 2))
        a = temp \ 128
        bad = a
        CheckBox_test_r8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_test_r7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_test_r6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_test_r5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_test_r4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_test_r3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_test_r2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_test_r1.Checked = bad
        ' Byte 26 has the same layout for the gerkon boxes.
        temp = CInt("&H" & Mid(txtStatus.Text, 53, 2))
        a = temp \ 128
        bad = a
        CheckBox_gerkon_r8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_gerkon_r7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_gerkon_r6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_gerkon_r5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_gerkon_r4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_gerkon_r3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_gerkon_r2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_gerkon_r1.Checked = bad

        temp = CInt("&H" & Mid(txtStatus.Text, 55, 2))
        ' Bytes 27, 28 and 29 are used directly as combo indexes and must each be below that
        ' combo's item count.
        ComboBox_out1.SelectedIndex = temp
        temp = CInt("&H" & Mid(txtStatus.Text, 57, 2))
        ComboBox_out2.SelectedIndex = temp
        temp = CInt("&H" & Mid(txtStatus.Text, 59, 2))
        ComboBox_out3.SelectedIndex = temp

        temp = CInt("&H" & Mid(txtStatus.Text, 61, 2))
        ' Byte 30 uses the 128 offset, but any result below -55 is shown as -99. Example: 0x49 =
        ' 73 shows -55, while 0x48 = 72 gives -56 and shows -99.
        If (temp - 128 >= -55) Then
            TextBox_Tn.Text = temp - 128
        Else
            TextBox_Tn.Text = -99
        End If
        temp = CInt("&H" & Mid(txtStatus.Text, 63, 2))
        ' Byte 31 follows the same rule as byte 30.
        If (temp - 128 >= -55) Then
            TextBox_Tn_Radio5.Text = temp - 128
        Else
            TextBox_Tn_Radio5.Text = -99
        End If

        ' Byte 32 has the standard eight-box layout for the 220V boxes.
        temp = CInt("&H" & Mid(txtStatus.Text, 65, 2))
        a = temp \ 128
        bad = a
        CheckBox_220V8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_220V7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_220V6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_220V5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_220V4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_220V3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_220V2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_220V1.Checked = bad

        ' Byte 33 has the same layout for the oxrana boxes.
        temp = CInt("&H" & Mid(txtStatus.Text, 67, 2))
        a = temp \ 128
        bad = a
        CheckBox_oxrana8.Checked = bad
        If bad = 0 Then
            a = temp \ 64
        Else
            temp = temp - 128
            a = temp \ 64
        End If
        bad = a
        CheckBox_oxrana7.Checked = bad
        If bad = 0 Then
            a = temp \ 32
        Else
            temp = temp - 64
            a = temp \ 32
        End If
        bad = a
        CheckBox_oxrana6.Checked = bad
        If bad = 0 Then
            a = temp \ 16
        Else
            temp = temp - 32
            a = temp \ 16
        End If
        bad = a
        CheckBox_oxrana5.Checked = bad
        If bad = 0 Then
            a = temp \ 8
        Else
            temp = temp - 16
            a = temp \ 8
        End If
        bad = a
        CheckBox_oxrana4.Checked = bad
        If bad = 0 Then
            a = temp \ 4
        Else
            temp = temp - 8
            a = temp \ 4
        End If
        bad = a
        CheckBox_oxrana3.Checked = bad
        If bad = 0 Then
            a = temp \ 2
        Else
            temp = temp - 4
            a = temp \ 2
        End If
        bad = a
        CheckBox_oxrana2.Checked = bad
        If bad = 0 Then
            a = temp \ 1
        Else
            temp = temp - 2
            a = temp \ 1
        End If
        bad = a
        CheckBox_oxrana1.Checked = bad

        tip = ""
        ' The gate is a text comparison on the raw pair, not on a number.
        a1 = Mid(txtStatus.Text, 73, 2)
        ' The text is read only when byte 36 (character 73) holds 41 hex; otherwise the box is
        ' cleared. Up to 14 characters are taken, stopping before the first 22 hex byte, which is
        ' not kept. With no stop byte all 14 are kept. Character k of the code is byte 46 + k,
        ' just past the 11 bytes of AT+CUSD=1," from byte 36.
        If (a1 = "41") Then
            For bad = 1 To 14
                ' On the first pass bad = 1, so the read is 2 * 47 + 1 = character 95, which is
                ' byte 47.
                a1 = Mid(txtStatus.Text, 2 * (46 + bad) + 1, 2)
                ' This is a case-sensitive string compare, so the stop byte is found only when the
                ' dump writes it in upper case, as 22.
                If (a1 = "22") Then Exit For
                ' Chr maps each byte to a character; values of 128 and above go through the system
                ' ANSI code page.
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_ussd.Text = tip

        tip = ""
        ' The gate for phone 1 is byte 57, which must be 41 hex. Then up to max_len_phone
        ' characters are read from byte Dial_pointer1 + 3 onward, stopping before a 3B hex byte,
        ' which is not kept.
        a1 = Mid(txtStatus.Text, 115, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                ' Example: if Dial_pointer1 is 60, the first character is byte 63, at characters
                ' 127-128.
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer1 + bad + 2) + 1, 2)
                ' This matches only the upper-case form 3B, since a1 is compared as text.
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If

        ' The box is left empty when the gate byte is not 41 hex.
        TextBox_phone1.Text = tip

        tip = ""
        ' The gate bytes for the eight phones are 19 bytes apart (57, 76, 95, 114, 133, 152, 171,
        ' 190). Each phone reads from its own Dial_pointer value, not from its gate.
        a1 = Mid(txtStatus.Text, 153, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer2 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If

        TextBox_phone2.Text = tip

        tip = ""
        ' Phone 3 has its gate at byte 95 and reads from Dial_pointer3 + 3.
        a1 = Mid(txtStatus.Text, 191, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer3 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone3.Text = tip

        tip = ""
        ' Phone 4 has its gate at byte 114 and reads from Dial_pointer4 + 3.
        a1 = Mid(txtStatus.Text, 229, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer4 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone4.Text = tip

        tip = ""
        ' Phone 5 has its gate at byte 133.
        a1 = Mid(txtStatus.Text, 267, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer5 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone5.Text = tip

        tip = ""
        ' Phone 6 has its gate at byte 152.
        a1 = Mid(txtStatus.Text, 305, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer6 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone6.Text = tip

        tip = ""
        ' Phone 7 has its gate at byte 171.
        a1 = Mid(txtStatus.Text, 343, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer7 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone7.Text = tip

        tip = ""
        ' Phone 8 has its gate at byte 190 and reads from Dial_pointer8 + 3.
        a1 = Mid(txtStatus.Text, 381, 2)
        If (a1 = "41") Then
            For bad = 1 To max_len_phone
                a1 = Mid(txtStatus.Text, 2 * (Dial_pointer8 + bad + 2) + 1, 2)
                If (a1 = "3B") Then Exit For
                tip = tip & Chr(CInt("&H" & a1))
            Next bad
        End If
        TextBox_phone8.Text = tip

        tip = ""
        ' Bytes 249 to 252 always give exactly four characters. There is no terminator test, so a
        ' zero byte becomes Chr(0) inside the text.
        temp = CInt("&H" & Mid(txtStatus.Text, 499, 2))
        tip = tip & Chr(temp)
        temp = CInt("&H" & Mid(txtStatus.Text, 501, 2))
        tip = tip & Chr(temp)
        temp = CInt("&H" & Mid(txtStatus.Text, 503, 2))
        tip = tip & Chr(temp)
        temp = CInt("&H" & Mid(txtStatus.Text, 505, 2))
        tip = tip & Chr(temp)
        TextBox_pin.Text = tip

        tip = ""
        ' Bytes 253 to 255 give three characters for the label, read the same fixed way.
        temp = CInt("&H" & Mid(txtStatus.Text, 507, 2))
        tip = tip & Chr(temp)
        temp = CInt("&H" & Mid(txtStatus.Text, 509, 2))
        tip = tip & Chr(temp)
        temp = CInt("&H" & Mid(txtStatus.Text, 511, 2))
        tip = tip & Chr(temp)
        Label_sw.Text = tip

        '1820_1 fprefix ID DS_1820_1  0+256

        tip = ""
        For bad = 1 To 8
            ' Bytes 256 to 263 are copied as their hex text without conversion, so each address
            ' box gets 16 hex characters. A non-hex pair does not throw here.
            tip = tip & Mid(txtStatus.Text, 2 * (256 + bad - 1) + 1, 2)
        Next bad
        TextBox_adres_1820_1.Text = tip

        '1820_2 fprefix ID DS_1820_2  0+256+8
        tip = ""
        For bad = 1 To 8
            ' The second address takes the next 8 bytes, 264 to 271.
            tip = tip & Mid(txtStatus.Text, 2 * (264 + bad - 1) + 1, 2)
        Next bad
        TextBox_adres_1820_2.Text = tip

        '1820_3 fprefix ID DS_1820_3  0+256+16
        tip = ""

        For bad = 1 To 8
            ' The third address is bytes 272 to 279.
            tip = tip & Mid(txtStatus.Text, 2 * (272 + bad - 1) + 1, 2)
        Next bad
        TextBox_adres_1820_3.Text = tip


        '1820_4 fprefix ID DS_1820_4  0+256+16+8

        tip = ""

        For bad = 1 To 8
            ' The fourth address is bytes 280 to 287.
            tip = tip & Mid(txtStatus.Text, 2 * (280 + bad - 1) + 1, 2)
        Next bad
        TextBox_adres_1820_4.Text = tip

        '1820_5 fprefix ID DS_1820_5  0+256+16+8+8

        tip = ""
        For bad = 1 To 8
            ' The fifth address is bytes 288 to 295.
            tip = tip & Mid(txtStatus.Text, 2 * (288 + bad - 1) + 1, 2)
        Next bad
        TextBox_adres_1820_5.Text = tip


        ' Bytes 296 to 305 hold min/max pairs for the five sensors, in the order min then max.
        ' Each uses the 128 offset, so 0x94 = 148 shows 20.
        temp = CInt("&H" & Mid(txtStatus.Text, 593, 2))
        TextBox_Tmin_1820_1.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 595, 2))
        TextBox_Tmax_1820_1.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 597, 2))
        TextBox_Tmin_1820_2.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 599, 2))
        TextBox_Tmax_1820_2.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 601, 2))
        TextBox_Tmin_1820_3.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 603, 2))
        TextBox_Tmax_1820_3.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 605, 2))
        TextBox_Tmin_1820_4.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 607, 2))
        TextBox_Tmax_1820_4.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 609, 2))
        TextBox_Tmin_1820_5.Text = temp - 128

        temp = CInt("&H" & Mid(txtStatus.Text, 611, 2))
        TextBox_Tmax_1820_5.Text = temp - 128

        tip = ""
        ' Zero-terminated text starting at byte 448, at most 28 characters. The
        ' zero byte ends it and is not kept.
        For bad = 1 To 28


            ' On the first pass the read is byte 448, at characters 897-898.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (448 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_apn.Text = tip

        tip = ""
        ' The IP text is bytes 480 to 503, at most 24 characters, and ends at a zero byte.
        For bad = 1 To 24
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (480 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad

        TextBox_ip.Text = tip

        tip = ""
        ' The port text starts at byte 505 and runs to at most byte 510.
        For bad = 1 To 6
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (505 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_port.Text = tip

        ' The message texts share one layout: slots start 20 bytes apart, from byte 512 to byte
        ' 752. Each is read up to a zero byte or 19 characters. The slots are not
        ' read in address order, so each start offset must match its own box.
        tip = ""
        ' Slot map by start byte: 512 i1_no, 532 i2_no, 552 oxrana_on, 572 i4_no, 592 i1_ok, 612
        ' i2_ok, 632 oxrana_of, 652 i4_ok, 672 220_on, 692 220_off, 712 acum_low, 732 i3_ok, 752
        ' i3_no.
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (672 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_220_on.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (692 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_220_off.Text = tip
        tip = ""

        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (712 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_acum_low.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (552 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_oxrana_on.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (632 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_oxrana_of.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (592 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i1_ok.Text = tip
        tip = ""
        For bad = 1 To 19
            ' This lowest slot begins at characters 1025-1026 of the dump.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (512 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i1_no.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (612 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i2_ok.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (532 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i2_no.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (732 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i3_ok.Text = tip
        tip = ""
        For bad = 1 To 19
            ' The last message slot starts at byte 752, which is characters 1505-1506.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (752 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i3_no.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (652 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i4_ok.Text = tip
        tip = ""
        For bad = 1 To 19
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (572 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_i4_no.Text = tip

        tip = ""
        ' Names for the five sensors, the eight inputs and the three outputs fill 11-byte slots
        ' from byte 768 to 943. Each is read up to a zero byte or 10 characters.
        For bad = 1 To 10

            ' The first name slot starts at characters 1537-1538. Each of the following slots
            ' starts 11 bytes after the one before.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (768 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_1820_1.Text = tip

        tip = ""
        For bad = 1 To 10

            ' The second sensor name is at byte 779 (768 + 11).
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (779 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_1820_2.Text = tip


        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (790 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_1820_3.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (801 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_1820_4.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (812 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_1820_5.Text = tip

        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (823 + bad - 1) + 1, 2))
            ' The input names r1 to r8 occupy slots 823, 834, 845, 856, 867, 878, 889 and 900,
            ' after the five sensor names.
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r1.Text = tip

        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (834 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r2.Text = tip

        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (845 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r3.Text = tip


        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (856 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r4.Text = tip

        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (867 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r5.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (878 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r6.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (889 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r7.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (900 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_r8.Text = tip
        tip = ""
        For bad = 1 To 10

            ' The output names follow at 911, 922 and 933.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (911 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_out1.Text = tip
        tip = ""
        For bad = 1 To 10

            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (922 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_out2.Text = tip
        tip = ""
        For bad = 1 To 10

            ' The last slot reads at most byte 942, at characters 1885-1886, which is the furthest
            ' point the method can read from a fixed offset.
            temp = CInt("&H" & Mid(txtStatus.Text, 2 * (933 + bad - 1) + 1, 2))
            If temp = 0 Then Exit For
            tip = tip & Chr(temp)
        Next bad
        TextBox_out3.Text = tip

    End Sub


End Class
