' Builds a 1024-byte configuration image from the current state of the form's check boxes, combo
' boxes and text boxes, and holds it as a 2048-character hex string in the class-level
' SEND_EEPROM. The image is first reset to all zeros. Each setting is then encoded and spliced in
' at its own byte offset, taken either from a named offset member or from a literal. There are
' three encodings: check boxes summed into one bit-flag byte, a single number written as one byte,
' and text written as one byte per character. Each splice replaces bytes in place, so where a
' field runs past its slot, any later write covering those bytes wins, and the order of the blocks
' matters.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Takes no parameters and returns nothing; its only output is the rebuilt SEND_EEPROM. Numeric
    ''' text boxes go through CInt or arithmetic on their text, so empty or non-numeric text raises
    ''' a conversion error. That stops the build part way and leaves SEND_EEPROM only partly filled.
    ''' </summary>
    Private Sub fill_send_eeprom()
        ' i is the loop counter for character encoding and also the byte offset of each
        ' single-byte field.
        Dim i As Integer
        ' j accumulates each field's value before hex conversion, and for multi-byte fields is
        ' then reused as the byte offset.
        Dim j As Integer
        ' t is the number of bytes a multi-byte splice replaces; it must equal half the length of
        ' the hex text being inserted, or the image length drifts from 2048.
        Dim t As Integer

        ' eeprom_temp holds the hex text of the current field, two characters per byte, and is
        ' rebuilt for every field before its splice.
        Dim eeprom_temp As String
        'fill datasheet
        SEND_EEPROM = ""
        ' The loop yields 2048 zero characters, two hex digits for each of 1024 bytes. Every
        ' splice below hard-codes 2048 as the total length, so this reset must come first. It also
        ' means any byte no block writes, such as the tail of a short text slot, goes out as zero.
        For i = 1 To 1024
            SEND_EEPROM = SEND_EEPROM & "00"
        Next i

        'flags1:
        j = 0
        ' Bit 0 of flags1 is set when CheckBox_vx2_proxod is unchecked, the reverse sense of the
        ' other boxes. Values 16 and 64 are never added, so bits 4 and 6 of this byte stay zero.
        If CheckBox_vx2_proxod.Checked = False Then
            j = j + 1
        End If
        ' ComboBox_vx3 index 2 sets bit 1 and index 1 sets bit 7 further down; index 0 sets
        ' neither, and index 3 is recorded in the mode2 byte instead. Example: index 1,
        ' CheckBox_oxrana checked and vx2_proxod unchecked give 1 + 8 + 128 = 137, written "89".
        If ComboBox_vx3.SelectedIndex = 2 Then
            j = j + 2
        End If
        ' CheckBox_output3 sets bit 2 here and also bit 3 of the mode2 byte built later.
        If CheckBox_output3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_oxrana.Checked = True Then
            j = j + 8
        End If
        If CheckBox_gprs.Checked = True Then
            j = j + 32
        End If
        If ComboBox_vx3.SelectedIndex = 1 Then
            j = j + 128
        End If
        ' Hex() has no zero padding. This branch adds a leading "0" to keep the byte at two
        ' characters for values up to 15 (F hex). A value above 255 gives three or
        ' more characters and overruns the next byte.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Mode_flags_pointer
        ' The splice keeps the first i bytes (i * 2 characters), inserts the two new characters,
        ' then resumes after byte i. With i = 5 it keeps characters 1–10, inserts 2, and takes
        ' 2036 characters starting at character 13, so the total stays 2048. The offset must lie
        ' in 0–1023, since a larger one makes the last Mid length negative.
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'flags2 (SMS):
        j = 0
        ' Each SMS check box owns one bit, from sms1 as bit 0 to sms8 as bit 7, so the byte tops
        ' out at 255 and always fits two hex digits. Example: sms1, sms3 and sms8 checked give 1 +
        ' 4 + 128 = 133, written "85".
        If CheckBox_sms1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_sms2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_sms3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_sms4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_sms5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_sms6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_sms7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_sms8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = sms_send_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'flags3 (RING):
        j = 0
        ' Ring flags use the same one-bit-per-box layout with ring1 lowest; all eight boxes
        ' checked give 255, written "FF".
        If CheckBox_ring1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_ring2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_ring3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_ring4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_ring5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_ring6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_ring7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_ring8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = ring_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'flags4 (ANS):
        j = 0
        ' Answer flags follow the same layout; with no box checked the byte is 0 and the padding
        ' branch writes "00".
        If CheckBox_ans1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_ans2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_ans3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_ans4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_ans5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_ans6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_ans7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_ans8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = owners_call_answer_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'vx3_delay
        j = ComboBox_vx3_delay.SelectedIndex
        ' The stored byte is the combo box's SelectedIndex, not the text it shows, so reordering
        ' or inserting items in ComboBox_vx3_delay changes the value each choice stores.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Len_Oxrana_delay_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'vx1_delay
        j = ComboBox_vx1_delay.SelectedIndex
        ' The same index-as-value rule applies to ComboBox_vx1_delay, written at
        ' Len_alarm_delay_pointer.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Len_alarm_delay_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        '220_porog
        j = CInt(TextBox_220_porog.Text * 10)
        ' The value above is the text times ten, rounded by CInt, so one decimal place survives:
        ' "12.6" gives 126, written "7E". The text is parsed with the current culture's decimal
        ' separator.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Lev_12v_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'balanse
        j = CInt(TextBox_balanse.Text)
        ' The balance text is stored as an unscaled integer; "20" gives 20, written "14".
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = balance_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'akum_porog
        j = CInt(TextBox_akum_porog.Text * 10)
        ' Same tenfold scaling as the 220 threshold: "10.5" gives 105, written "69", at
        ' Lev_low_batt_pointer.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Lev_low_batt_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'Tmin_1821
        j = CInt(TextBox_Tmin_1821.Text) + 128
        ' Adding 128 moves a signed temperature into the unsigned byte range, mapping −128…127 to
        ' 0…255: "-20" gives 108 ("6C"), "0" gives 128 ("80") and "25" gives 153 ("99").
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = DS_Tmin_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'Tmax_1821
        j = CInt(TextBox_Tmax_1821.Text) + 128
        ' The upper limit uses the same +128 offset and goes to DS_Tmax_pointer.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = DS_Tmax_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'period
        j = CInt(TextBox_period.Text)
        ' The period text is stored as an unscaled integer at counter_GPRS_period_st.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = counter_GPRS_period_st
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'pulse
        'pulse_D5
        j = CInt(Mid(TextBox_pulse.Text, 1, 1))
        ' TextBox_pulse is read one character per byte, each a single digit 0–9, so every value
        ' takes the padding branch. With text "30512" the bytes are 3, 0, 5, 1 and 2, going in
        ' turn to pointer_PULSE_D5, D4, D3, D2 and D1.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_PULSE_D5
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'pulse_D4
        j = CInt(Mid(TextBox_pulse.Text, 2, 1))
        ' The second character is written to pointer_PULSE_D4.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_PULSE_D4
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'pulse_D3
        j = CInt(Mid(TextBox_pulse.Text, 3, 1))
        ' The third character is written to pointer_PULSE_D3.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_PULSE_D3
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'pulse_D1
        j = CInt(Mid(TextBox_pulse.Text, 4, 1))
        ' The fourth character goes to pointer_PULSE_D2, and the fifth, in the next block, to
        ' pointer_PULSE_D1.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_PULSE_D2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'pulse_lost
        j = CInt(Mid(TextBox_pulse.Text, 5, 1))
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_PULSE_D1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'tx_code
        j = 0
        ' TextBox_tx_code is read as five binary digits with the first character most significant:
        ' the fifth character weighs 1 and the first 16. Each character is compared with the
        ' number 1 through VB's string-to-number conversion. Example: "10110" gives 16 + 4 + 2 =
        ' 22, written "16"; the largest value is 31, "1F".
        If Mid(TextBox_tx_code.Text, 5, 1) = 1 Then j = j + 1
        If Mid(TextBox_tx_code.Text, 4, 1) = 1 Then j = j + 2
        If Mid(TextBox_tx_code.Text, 3, 1) = 1 Then j = j + 4
        If Mid(TextBox_tx_code.Text, 2, 1) = 1 Then j = j + 8
        If Mid(TextBox_tx_code.Text, 1, 1) = 1 Then j = j + 16
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = pointer_code_rf
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'mode2 flags:
        'vx3_delay>30
        j = 0
        ' In the mode2 byte, ComboBox_vx3 index 3 sets bit 0 and the three output boxes set bits
        ' 1–3. Bit 6 is set when CheckBox_z4_24h is unchecked (inverted), bit 7 follows
        ' CheckBox_sirena_oxr, and bits 4 and 5 are never set. Example: out1 and out3 checked with
        ' z4_24h unchecked give 2 + 8 + 64 = 74, written "4A".
        If ComboBox_vx3.SelectedIndex = 3 Then j = j + 1
        'out1
        If CheckBox_output1.Checked = True Then j = j + 2
        'out2
        If CheckBox_output2.Checked = True Then j = j + 4
        'out3
        If CheckBox_output3.Checked = True Then j = j + 8
        '24h
        If CheckBox_z4_24h.Checked = False Then j = j + 64
        'oxr_oper
        If CheckBox_sirena_oxr.Checked = True Then j = j + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Mode2_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'flags24h:
        j = 0
        ' The 24h flags give one bit per box, r1 as bit 0 through r8 as bit 7, written at
        ' radio_h_send_flags_pointer.
        If CheckBox_24h_r1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_24h_r2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_24h_r3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_24h_r4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_24h_r5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_24h_r6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_24h_r7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_24h_r8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = radio_h_send_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'test_radio
        j = 0
        ' The test flags use the same eight-bit layout, test_r1 lowest, written at
        ' radio_t_send_flags_pointer.
        If CheckBox_test_r1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_test_r2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_test_r3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_test_r4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_test_r5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_test_r6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_test_r7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_test_r8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = radio_t_send_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'radio_g_send_flags
        j = 0
        ' The gerkon flags use the same layout, gerkon_r1 lowest, written at
        ' radio_g_send_flags_pointer.
        If CheckBox_gerkon_r1.Checked = True Then
            j = j + 1
        End If
        If CheckBox_gerkon_r2.Checked = True Then
            j = j + 2
        End If
        If CheckBox_gerkon_r3.Checked = True Then
            j = j + 4
        End If
        If CheckBox_gerkon_r4.Checked = True Then
            j = j + 8
        End If
        If CheckBox_gerkon_r5.Checked = True Then
            j = j + 16
        End If
        If CheckBox_gerkon_r6.Checked = True Then
            j = j + 32
        End If
        If CheckBox_gerkon_r7.Checked = True Then
            j = j + 64
        End If
        If CheckBox_gerkon_r8.Checked = True Then
            j = j + 128
        End If
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = radio_g_send_flags_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'out1_pulse
        j = ComboBox_out1.SelectedIndex
        ' Each output pulse setting stores its combo box index, like the delay fields, so item
        ' order in ComboBox_out1–3 defines the stored values.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = out1_pulse_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'out2_pulse
        j = ComboBox_out2.SelectedIndex
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = out2_pulse_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'out3_pulse
        j = ComboBox_out3.SelectedIndex
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = out3_pulse_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'Tn_1821
        j = CInt(TextBox_Tn.Text) + 128
        ' The text −99 is a special case: the +128 offset would give 29 ("1D"), but j is forced to
        ' 0 and the byte is written as "00". That is the same byte a value of −128 would produce.
        If CInt(TextBox_Tn.Text) = -99 Then j = 0
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = DS_Tnagrev_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'Tn_1821_radio5
        j = CInt(TextBox_Tn_Radio5.Text) + 128
        ' The same −99 rule applies to the Radio5 value at Radio5_Tnagrev_pointer.
        If CInt(TextBox_Tn_Radio5.Text) = -99 Then j = 0
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = Radio5_Tnagrev_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'Flags220:
        j = 0
        ' Flags220 uses the one-bit-per-box layout written on single lines: CheckBox_220V1 is bit
        ' 0 and CheckBox_220V8 is bit 7.
        If CheckBox_220V1.Checked = True Then j = j + 1
        If CheckBox_220V2.Checked = True Then j = j + 2
        If CheckBox_220V3.Checked = True Then j = j + 4
        If CheckBox_220V4.Checked = True Then j = j + 8
        If CheckBox_220V5.Checked = True Then j = j + 16
        If CheckBox_220V6.Checked = True Then j = j + 32
        If CheckBox_220V7.Checked = True Then j = j + 64
        If CheckBox_220V8.Checked = True Then j = j + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = sms_220_to_owner_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))
        'Flags Oxrana:
        j = 0
        ' The oxrana boxes use the same layout, oxrana1 lowest, written at
        ' sms_oxrana_to_owner_pointer.
        If CheckBox_oxrana1.Checked = True Then j = j + 1
        If CheckBox_oxrana2.Checked = True Then j = j + 2
        If CheckBox_oxrana3.Checked = True Then j = j + 4
        If CheckBox_oxrana4.Checked = True Then j = j + 8
        If CheckBox_oxrana5.Checked = True Then j = j + 16
        If CheckBox_oxrana6.Checked = True Then j = j + 32
        If CheckBox_oxrana7.Checked = True Then j = j + 64
        If CheckBox_oxrana8.Checked = True Then j = j + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        i = sms_oxrana_to_owner_pointer
        SEND_EEPROM = Mid(SEND_EEPROM, 1, i * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (i + 1) * 2, 2048 - ((i + 1) * 2))

        'ussd
        Dim str As String
        ' The USSD text is wrapped in an AT+CUSD command with quotes and a trailing carriage
        ' return. Example: the text *100# gives AT+CUSD=1,"*100#" plus CR, 18 characters, so 18
        ' bytes are written.
        str = "AT+CUSD=1,""" & TextBox_ussd.Text & """" & vbCr
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            ' The padding branch matters here: the carriage return is code 13 and becomes "0D",
            ' while an unpadded "D" would shift every later byte by one character.
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        ' The command goes to literal offset 36 and replaces exactly Len(str) bytes. A longer USSD
        ' text therefore overwrites whatever bytes follow it, and nothing here bounds its length.
        j = 36
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))


        'Dial_phone1
        If TextBox_phone1.Text <> "" Then
            ' A dial slot holds "ATD", the number and a semicolon, one byte per character; the
            ' number 12345 gives ATD12345; which is 9 bytes.
            str = "ATD" & TextBox_phone1.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            ' An empty phone box writes the single character "f" (code 102, hex "66") as a
            ' one-byte entry. The rest of that slot keeps the zeros from the reset.
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If

        ' t is taken from str, which both branches set, so the byte count matches the inserted hex
        ' text either way.
        t = Len(str)
        j = Dial_pointer1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone2
        If TextBox_phone2.Text <> "" Then
            ' Phones 2 to 8 repeat phone 1's encoding and empty-box rule, each into its own
            ' Dial_pointer slot.
            str = "ATD" & TextBox_phone2.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If

        t = Len(str)
        j = Dial_pointer2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone3
        If TextBox_phone3.Text <> "" Then
            str = "ATD" & TextBox_phone3.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If

        t = Len(str)
        j = Dial_pointer3
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone4
        If TextBox_phone4.Text <> "" Then
            str = "ATD" & TextBox_phone4.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If
        t = Len(str)
        j = Dial_pointer4
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone5
        If TextBox_phone5.Text <> "" Then
            str = "ATD" & TextBox_phone5.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If
        t = Len(str)
        j = Dial_pointer5
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone6
        If TextBox_phone6.Text <> "" Then
            str = "ATD" & TextBox_phone6.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If
        t = Len(str)
        j = Dial_pointer6
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone7
        If TextBox_phone7.Text <> "" Then
            str = "ATD" & TextBox_phone7.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If
        t = Len(str)
        j = Dial_pointer7
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'Dial_phone8
        If TextBox_phone8.Text <> "" Then
            str = "ATD" & TextBox_phone8.Text & ";"
            eeprom_temp = ""
            For i = 1 To Len(str)
                j = Asc(Mid(str, i, 1))
                If j <= 15 Then
                    eeprom_temp = eeprom_temp & "0" & Hex(j)
                Else
                    eeprom_temp = eeprom_temp & Hex(j)
                End If
            Next i
        Else
            str = "f"
            j = Asc(str)
            If j <= 15 Then
                eeprom_temp = "0" & Hex(j)
            Else
                eeprom_temp = Hex(j)
            End If
        End If
        t = Len(str)
        j = Dial_pointer8
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'pin
        eeprom_temp = ""
        ' The PIN is always exactly the first four characters. Past the end of the text Mid
        ' returns an empty string, which Asc rejects, so a PIN shorter than four characters raises
        ' an error here.
        For i = 1 To 4
            j = Asc(Mid(TextBox_pin.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = PIN_pointer
        t = 4
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        'Version
        eeprom_temp = ""
        ' Version is read the same way, exactly its first three characters, and written at
        ' Ver_pointer.
        For i = 1 To 3
            j = Asc(Mid(Version, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = Ver_pointer
        t = 3
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        'adres_1820_1
        str = TextBox_adres_1820_1.Text
        ' The sensor address text is inserted unchanged, so it must already be hex digits, and its
        ' byte count is half its length. A 16-character address fills 8 bytes, 256–263, matching
        ' the 8-byte step to the next address at 264.
        j = 256
        t = Len(str) / 2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & str & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'adres_1820_2
        str = TextBox_adres_1820_2.Text
        ' Addresses 2 to 5 follow at 8-byte steps: 264, 272, 280 and 288.
        j = 264
        t = Len(str) / 2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & str & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'adres_1820_3
        str = TextBox_adres_1820_3.Text
        j = 272
        t = Len(str) / 2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & str & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'adres_1820_4
        str = TextBox_adres_1820_4.Text
        j = 280
        t = Len(str) / 2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & str & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'adres_1820_5
        str = TextBox_adres_1820_5.Text
        j = 288
        t = Len(str) / 2
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & str & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '_1820_Tmin1
        j = CInt(TextBox_Tmin_1820_1.Text) + 128
        ' Per-sensor limits use the same +128 offset as the other temperatures and sit in pairs
        ' after the addresses. Sensor 1 has min at 296 and max at 297, up to sensor 5 at 304 and
        ' 305.
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        ' j is reused as the offset only after the value's hex text is already in eeprom_temp, so
        ' this order of assignments must stay.
        j = 296
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmax1
        j = CInt(TextBox_Tmax_1820_1.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 297
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmin2
        j = CInt(TextBox_Tmin_1820_2.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 298
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmax2
        j = CInt(TextBox_Tmax_1820_2.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 299
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmin3
        j = CInt(TextBox_Tmin_1820_3.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 300
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmax3
        j = CInt(TextBox_Tmax_1820_3.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 301
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmin4
        j = CInt(TextBox_Tmin_1820_4.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 302
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmax4
        j = CInt(TextBox_Tmax_1820_4.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 303
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmin5
        j = CInt(TextBox_Tmin_1820_5.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 304
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_1820_Tmax5
        j = CInt(TextBox_Tmax_1820_5.Text) + 128
        If j <= 15 Then
            eeprom_temp = "0" & Hex(j)
        Else
            eeprom_temp = Hex(j)
        End If
        j = 305
        t = 1
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        'gprs:
        'apn
        eeprom_temp = ""
        ' The APN is written as raw characters with no length byte or terminator, and the slot
        ' bytes after a short APN stay zero from the reset. The IP field starts at 480, 32 bytes
        ' on, and its later write replaces any APN bytes past 479.
        For i = 1 To Len(TextBox_apn.Text)
            j = Asc(Mid(TextBox_apn.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 448
        t = Len(TextBox_apn.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'ip
        eeprom_temp = ""
        ' The IP text goes to 480, which leaves 25 bytes before the port at 505.
        For i = 1 To Len(TextBox_ip.Text)
            j = Asc(Mid(TextBox_ip.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 480
        t = Len(TextBox_ip.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'port
        eeprom_temp = ""
        ' The port is stored as characters, not as a binary number: "8080" becomes four bytes,
        ' "38303830".
        For i = 1 To Len(TextBox_port.Text)
            j = Asc(Mid(TextBox_port.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 505
        t = Len(TextBox_port.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '220_on
        str = TextBox_220_on.Text
        ' The message texts use 20-byte slots from 512 to 752, written out of address order (672,
        ' 692, 712, 552, 632, 592, 512, …). Where an over-long text runs into a neighbouring slot,
        ' whichever block runs later decides the overlapping bytes.
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        ' This slot starts at 672, and the next one (220_off) starts 20 bytes on at 692.
        j = 672
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '220_off
        str = TextBox_220_off.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 692
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        'acum_low
        str = TextBox_acum_low.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 712
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '_oxrana_on
        str = TextBox_oxrana_on.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 552
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_oxrana_of
        str = TextBox_oxrana_of.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 632
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_i1_ok
        str = TextBox_i1_ok.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 592
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_i1_no
        str = TextBox_i1_no.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        ' The i1_no slot at 512 is the lowest of the message slots, so a long i1_ok text written
        ' earlier at 592 is unaffected by it.
        j = 512
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '_i2_ok
        str = TextBox_i2_ok.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 612
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_i2_no
        str = TextBox_i2_no.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 532
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '_i3_ok
        str = TextBox_i3_ok.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 732
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_i3_no
        str = TextBox_i3_no.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 752
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '_i4_ok
        str = TextBox_i4_ok.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 652
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '_i4_no
        str = TextBox_i4_no.Text
        eeprom_temp = ""
        For i = 1 To Len(str)
            j = Asc(Mid(str, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 572
        t = Len(str)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        '1820_1
        eeprom_temp = ""
        ' The 1820 names and the r1–r8 and out1–out3 texts after them use 11-byte slots from 768
        ' up to 933. They are written in ascending order, so a text longer than 11 characters is
        ' cut back by the next block's write.
        For i = 1 To Len(TextBox_1820_1.Text)
            j = Asc(Mid(TextBox_1820_1.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 768
        t = Len(TextBox_1820_1.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '1820_2
        eeprom_temp = ""
        For i = 1 To Len(TextBox_1820_2.Text)
            j = Asc(Mid(TextBox_1820_2.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 779
        t = Len(TextBox_1820_2.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '1820_3
        eeprom_temp = ""
        For i = 1 To Len(TextBox_1820_3.Text)
            j = Asc(Mid(TextBox_1820_3.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 790
        t = Len(TextBox_1820_3.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '1820_4
        eeprom_temp = ""
        For i = 1 To Len(TextBox_1820_4.Text)
            j = Asc(Mid(TextBox_1820_4.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 801
        t = Len(TextBox_1820_4.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        '1820_5
        eeprom_temp = ""
        For i = 1 To Len(TextBox_1820_5.Text)
            j = Asc(Mid(TextBox_1820_5.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 812
        t = Len(TextBox_1820_5.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

        'r1
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r1.Text)
            j = Asc(Mid(TextBox_r1.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        ' r1 starts at 823, and the 11-byte steps continue up to r8 at 900.
        j = 823
        t = Len(TextBox_r1.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r2
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r2.Text)
            j = Asc(Mid(TextBox_r2.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 834
        t = Len(TextBox_r2.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r3
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r3.Text)
            j = Asc(Mid(TextBox_r3.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 845
        t = Len(TextBox_r3.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r4
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r4.Text)
            j = Asc(Mid(TextBox_r4.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 856
        t = Len(TextBox_r4.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r5
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r5.Text)
            j = Asc(Mid(TextBox_r5.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 867
        t = Len(TextBox_r5.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r6
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r6.Text)
            j = Asc(Mid(TextBox_r6.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 878
        t = Len(TextBox_r6.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r7
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r7.Text)
            j = Asc(Mid(TextBox_r7.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 889
        t = Len(TextBox_r7.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'r8
        eeprom_temp = ""
        For i = 1 To Len(TextBox_r8.Text)
            j = Asc(Mid(TextBox_r8.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 900
        t = Len(TextBox_r8.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'out1
        eeprom_temp = ""
        For i = 1 To Len(TextBox_out1.Text)
            j = Asc(Mid(TextBox_out1.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        ' out1 starts at 911, with out2 at 922 and out3 at 933.
        j = 911
        t = Len(TextBox_out1.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'out2
        eeprom_temp = ""
        For i = 1 To Len(TextBox_out2.Text)
            j = Asc(Mid(TextBox_out2.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 922
        t = Len(TextBox_out2.Text)
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))
        'out3
        eeprom_temp = ""
        For i = 1 To Len(TextBox_out3.Text)
            j = Asc(Mid(TextBox_out3.Text, i, 1))
            If j <= 15 Then
                eeprom_temp = eeprom_temp & "0" & Hex(j)
            Else
                eeprom_temp = eeprom_temp & Hex(j)
            End If
        Next i
        j = 933
        t = Len(TextBox_out3.Text)
        ' As the final write, out3's text is never overwritten by a later block, so only the
        ' 1024-byte image limits its length.
        SEND_EEPROM = Mid(SEND_EEPROM, 1, j * 2) & eeprom_temp & Mid(SEND_EEPROM, 1 + (j + t) * 2, 2048 - ((j + t) * 2))

    End Sub

End Class
