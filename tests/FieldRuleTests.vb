' The TextChanged, SelectedIndexChanged and CheckedChanged rules of Form1, driven as a user types,
' picks and ticks: one rejected input and one cut at the limit for each family of fields.
Public Class FieldRuleTests
    Inherits FormTest

    ''' <summary>
    ''' A plus anywhere but first is rejected, and the text is cut back to what came before it.
    ''' </summary>
    <Fact>
    Public Sub Phone_numbers_keep_digits_after_a_leading_plus_up_to_14()
        form.TextBox_phone1.Text = "12+3"
        Assert.Equal("12", form.TextBox_phone1.Text)
        ' Fifteen characters lose the last digit, so the limit of 14 counts the leading plus as
        ' one of them.
        form.TextBox_phone6.Text = "+12345678901234"
        Assert.Equal("+1234567890123", form.TextBox_phone6.Text)
    End Sub

    <Fact>
    Public Sub Texts_keep_printable_ASCII_up_to_their_length()
        ' A tab is not printable ASCII, so the text stops just before it and "open" is lost as
        ' well.
        form.TextBox_i1_no.Text = "door" & vbTab & "open"
        Assert.Equal("door", form.TextBox_i1_no.Text)
        ' Each field has its own length: twenty letters keep nineteen here, fifteen keep fourteen
        ' in TextBox_i3_no, and eleven keep ten in TextBox_1820_2 and TextBox_out1.
        form.TextBox_220_off.Text = "abcdefghijklmnopqrst"
        Assert.Equal("abcdefghijklmnopqrs", form.TextBox_220_off.Text)
        form.TextBox_i3_no.Text = "abcdefghijklmno"
        Assert.Equal("abcdefghijklmn", form.TextBox_i3_no.Text)
        ' A line feed cuts the text the same way the tab does.
        form.TextBox_r1.Text = "hall" & vbLf & "way"
        Assert.Equal("hall", form.TextBox_r1.Text)
        form.TextBox_1820_2.Text = "abcdefghijk"
        Assert.Equal("abcdefghij", form.TextBox_1820_2.Text)
        form.TextBox_out1.Text = "abcdefghijk"
        Assert.Equal("abcdefghij", form.TextBox_out1.Text)
    End Sub

    <Fact>
    Public Sub Server_address_fields_keep_their_characters_and_lengths()
        ' Twenty-nine letters are cut to the 28-character limit.
        form.TextBox_apn.Text = New String("a"c, 29)
        Assert.Equal(28, form.TextBox_apn.Text.Length)
        form.TextBox_ip.Text = "server" & vbTab & ".example"
        Assert.Equal("server", form.TextBox_ip.Text)
        ' A letter cuts the port where it stands.
        form.TextBox_port.Text = "80x1"
        Assert.Equal("80", form.TextBox_port.Text)
        ' A seven-digit port is expected to leave "80", the value set just above.
        form.TextBox_port.Text = "1234567"
        Assert.Equal("80", form.TextBox_port.Text)
    End Sub

    <Fact>
    Public Sub Sensor_addresses_keep_16_uppercase_hex_digits()
        ' Lowercase hex letters are rejected like any other character, so only the leading digits
        ' stay.
        form.TextBox_adres_1820_1.Text = "0123abc"
        Assert.Equal("0123", form.TextBox_adres_1820_1.Text)
        ' Seventeen digits are not cut to sixteen: the whole field is reset to sixteen zeros.
        form.TextBox_adres_1820_5.Text = "0123456789ABCDEF0"
        Assert.Equal("0000000000000000", form.TextBox_adres_1820_5.Text)
    End Sub

    <Fact>
    Public Sub Temperatures_stay_within_minus_55_to_125_or_take_their_fallback()
        ' Each field has its own fallback: text that is not a number gives "5" for this minimum, a
        ' maximum above 125 gives "40", and a value below -55 gives "-99".
        form.TextBox_Tmin_1820_1.Text = "x"
        Assert.Equal("5", form.TextBox_Tmin_1820_1.Text)
        form.TextBox_Tmax_1821.Text = "130"
        Assert.Equal("40", form.TextBox_Tmax_1821.Text)
        form.TextBox_Tn_Radio5.Text = "-60"
        Assert.Equal("-99", form.TextBox_Tn_Radio5.Text)
        ' A lone minus is left as typed, since it can begin a negative value.
        form.TextBox_Tmin_1821.Text = "-"
        Assert.Equal("-", form.TextBox_Tmin_1821.Text)
        ' A pasted number too long for an Integer is reset too.
        form.TextBox_Tmin_1820_3.Text = "12345678901"
        Assert.Equal("5", form.TextBox_Tmin_1820_3.Text)
        form.TextBox_Tmax_1820_4.Text = "-12345678901"
        Assert.Equal("40", form.TextBox_Tmax_1820_4.Text)
        ' The Radio5 field takes its own fallback, -99, for the same overflow.
        form.TextBox_Tn_Radio5.Text = "12345678901"
        Assert.Equal("-99", form.TextBox_Tn_Radio5.Text)
    End Sub

    <Fact>
    Public Sub Voltage_thresholds_fit_tenths_of_a_volt_in_one_byte()
        ' A comma is not taken as a decimal separator; the text is cut before it.
        form.TextBox_220_porog.Text = "12,5"
        Assert.Equal("12", form.TextBox_220_porog.Text)
        ' 25.6 is 256 tenths, one more than a byte holds, so this field falls back to 13.1.
        form.TextBox_220_porog.Text = "25.6"
        Assert.Equal("13.1", form.TextBox_220_porog.Text)
        ' 25.5 is 255 tenths, the largest value that fits, and is kept; the battery threshold's
        ' own fallback is 11.2.
        form.TextBox_akum_porog.Text = "25.5"
        Assert.Equal("25.5", form.TextBox_akum_porog.Text)
        form.TextBox_akum_porog.Text = "30"
        Assert.Equal("11.2", form.TextBox_akum_porog.Text)
        ' A lone point or a doubled point is not a number and also gives each field's fallback.
        form.TextBox_220_porog.Text = "."
        Assert.Equal("13.1", form.TextBox_220_porog.Text)
        form.TextBox_akum_porog.Text = "1..2"
        Assert.Equal("11.2", form.TextBox_akum_porog.Text)
    End Sub

    <Fact>
    Public Sub Number_fields_keep_their_digits_length_and_range()
        ' The PIN keeps four digits, and the USSD code keeps a star and digits until a letter cuts
        ' it.
        form.TextBox_pin.Text = "12345"
        Assert.Equal("1234", form.TextBox_pin.Text)
        form.TextBox_ussd.Text = "*10a"
        Assert.Equal("*10", form.TextBox_ussd.Text)
        ' A pulse value that is not a number resets to five zeros, not to an empty text.
        form.TextBox_pulse.Text = "x"
        Assert.Equal("00000", form.TextBox_pulse.Text)
        ' Four digits are cut back to the first two.
        form.TextBox_tx_code.Text = "1021"
        Assert.Equal("10", form.TextBox_tx_code.Text)
        form.TextBox_period.Text = "12x34"
        Assert.Equal("12", form.TextBox_period.Text)
        ' 100 is outside the balance field's range, so it resets to 0; an Integer overflow in the
        ' period field does the same.
        form.TextBox_balanse.Text = "100"
        Assert.Equal("0", form.TextBox_balanse.Text)
        form.TextBox_period.Text = "12345678901"
        Assert.Equal("0", form.TextBox_period.Text)
    End Sub

    <Fact>
    Public Sub Outputs_alerts_input_3_and_the_thermostat_switch_their_controls()
        ' A control on a tab page that is not shown reads Visible as False, so the page is
        ' selected first.
        form.TabControl1.SelectedTab = form.TabPage2
        ' Index 255 shows both the check box and the text box; index 0 then hides both and also
        ' clears the tick.
        form.ComboBox_out1.SelectedIndex = 255
        Assert.True(form.CheckBox_output1.Visible)
        Assert.True(form.TextBox_out1.Visible)
        form.CheckBox_output1.Checked = True
        form.ComboBox_out1.SelectedIndex = 0
        Assert.False(form.CheckBox_output1.Visible)
        Assert.False(form.CheckBox_output1.Checked)
        Assert.False(form.TextBox_out1.Visible)
        Assert.True(form.CheckBox_output3.Visible)
        ' For output 3, index 5 swaps the check box for the text box.
        form.ComboBox_out3.SelectedIndex = 5
        Assert.False(form.CheckBox_output3.Visible)
        Assert.True(form.TextBox_out3.Visible)

        ' Index 3 of input 3 hides its delay list and shows its text field.
        form.ComboBox_vx3.SelectedIndex = 3
        Assert.False(form.ComboBox_vx3_delay.Visible)
        Assert.True(form.TextBox_i3_no.Visible)

        ' Clearing SMS for number 4 disables its alert boxes but leaves their ticks as they were;
        ' ticking it again enables them.
        form.CheckBox_sms4.Checked = False
        Assert.False(form.CheckBox_oxrana4.Enabled)
        Assert.False(form.CheckBox_220V4.Enabled)
        Assert.True(form.CheckBox_oxrana4.Checked)
        form.CheckBox_sms4.Checked = True
        Assert.True(form.CheckBox_220V4.Enabled)

        ' A thermostat temperature of 20 forces output 3 to index 0 and locks it; -99 unlocks it.
        form.ComboBox_out3.SelectedIndex = 255
        form.TextBox_Tn.Text = "20"
        Assert.Equal(0, form.ComboBox_out3.SelectedIndex)
        Assert.False(form.ComboBox_out3.Enabled)
        form.TextBox_Tn.Text = "-99"
        Assert.True(form.ComboBox_out3.Enabled)
        form.ComboBox_out3.SelectedIndex = 255
        ' Below-range and overflowing values reset the text to -99, and that reset leaves output 3
        ' at the index 255 chosen before.
        form.TextBox_Tn.Text = "-100"
        Assert.Equal("-99", form.TextBox_Tn.Text)
        Assert.Equal(255, form.ComboBox_out3.SelectedIndex)
        form.TextBox_Tn.Text = "12345678901"
        Assert.Equal("-99", form.TextBox_Tn.Text)
        Assert.Equal(255, form.ComboBox_out3.SelectedIndex)
    End Sub

End Class
