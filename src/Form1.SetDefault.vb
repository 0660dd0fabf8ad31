Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Настройки по умолчанию"

    ''' <summary>
    ''' Puts every setting that fill_send_eeprom reads back to its default: the check boxes to the
    ''' states InitializeComponent gives them, the lists to their first entry, and each text field
    ''' to the fallback its own TextChanged handler writes, or empty where Save accepts empty. The
    ''' lists come first, since TextBox_Tn's handler sets ComboBox_out3.
    ''' </summary>
    Private Sub set_default()
        'Выпадающие меню
        ComboBox_vx3.SelectedIndex = 0
        ' Setting SelectedIndex to 0 needs each list to hold at least one item, because on an
        ' empty ComboBox the assignment throws ArgumentOutOfRangeException and the remaining
        ' resets would not run.
        ComboBox_out1.SelectedIndex = 0
        ComboBox_out2.SelectedIndex = 0
        ' Only the selection is chosen here. Whether ComboBox_out3 stays enabled is settled later,
        ' when TextBox_Tn is reset and its handler may force index 0 and change Enabled.
        ComboBox_out3.SelectedIndex = 0
        ComboBox_vx1_delay.SelectedIndex = 0
        ComboBox_vx3_delay.SelectedIndex = 0

        'Основное
        TextBox_phone1.Text = ""
        TextBox_phone2.Text = ""
        TextBox_phone3.Text = ""
        TextBox_phone4.Text = ""
        TextBox_phone5.Text = ""
        TextBox_phone6.Text = ""
        TextBox_phone7.Text = ""
        TextBox_phone8.Text = ""
        CheckBox_sms1.Checked = True
        CheckBox_sms2.Checked = True
        CheckBox_sms3.Checked = True
        CheckBox_sms4.Checked = True
        CheckBox_sms5.Checked = True
        CheckBox_sms6.Checked = True
        CheckBox_sms7.Checked = True
        CheckBox_sms8.Checked = True
        CheckBox_ring1.Checked = True
        CheckBox_ring2.Checked = True
        CheckBox_ring3.Checked = True
        CheckBox_ring4.Checked = True
        CheckBox_ring5.Checked = True
        CheckBox_ring6.Checked = True
        CheckBox_ring7.Checked = True
        CheckBox_ring8.Checked = True
        CheckBox_ans1.Checked = True
        CheckBox_ans2.Checked = True
        CheckBox_ans3.Checked = True
        CheckBox_ans4.Checked = True
        CheckBox_ans5.Checked = True
        CheckBox_ans6.Checked = True
        CheckBox_ans7.Checked = True
        CheckBox_ans8.Checked = True
        CheckBox_220V1.Checked = True
        CheckBox_220V2.Checked = True
        CheckBox_220V3.Checked = True
        CheckBox_220V4.Checked = True
        CheckBox_220V5.Checked = True
        CheckBox_220V6.Checked = True
        CheckBox_220V7.Checked = True
        CheckBox_220V8.Checked = True
        CheckBox_oxrana1.Checked = True
        CheckBox_oxrana2.Checked = True
        CheckBox_oxrana3.Checked = True
        CheckBox_oxrana4.Checked = True
        CheckBox_oxrana5.Checked = True
        CheckBox_oxrana6.Checked = True
        CheckBox_oxrana7.Checked = True
        CheckBox_oxrana8.Checked = True
        ' Unlike the eight per-phone oxrana boxes just above, which start checked, the general
        ' arming box and its siren box start cleared.
        CheckBox_oxrana.Checked = False
        CheckBox_sirena_oxr.Checked = False
        TextBox_balanse.Text = "0"
        TextBox_ussd.Text = "*111#"
        TextBox_pin.Text = "1234"

        'Входы и Выходы
        CheckBox_vx2_proxod.Checked = False
        ' CheckBox_z4_24h is the only box in this group that starts checked. The three output
        ' boxes start cleared, with their message fields empty.
        CheckBox_z4_24h.Checked = True
        CheckBox_output1.Checked = False
        CheckBox_output2.Checked = False
        CheckBox_output3.Checked = False
        TextBox_out1.Text = ""
        TextBox_out2.Text = ""
        TextBox_out3.Text = ""
        TextBox_i1_no.Text = ""
        TextBox_i1_ok.Text = ""
        TextBox_i2_no.Text = ""
        TextBox_i2_ok.Text = ""
        TextBox_i3_no.Text = ""
        TextBox_i3_ok.Text = ""
        TextBox_i4_no.Text = ""
        TextBox_i4_ok.Text = ""
        TextBox_oxrana_on.Text = ""
        TextBox_oxrana_of.Text = ""
        TextBox_220_on.Text = ""
        TextBox_220_off.Text = ""
        TextBox_acum_low.Text = ""
        TextBox_220_porog.Text = "13.1"
        TextBox_akum_porog.Text = "11.2"
        TextBox_pulse.Text = "00000"
        TextBox_tx_code.Text = "00000"

        'GPRS
        CheckBox_gprs.Checked = False
        TextBox_apn.Text = ""
        TextBox_ip.Text = ""
        ' The integer 80 becomes the text "80" through implicit conversion. The port handler keeps
        ' it unchanged because it is all digits and at most six characters long.
        TextBox_port.Text = 80
        TextBox_period.Text = "0"

        'Радиодатчики
        TextBox_r1.Text = ""
        TextBox_r2.Text = ""
        TextBox_r3.Text = ""
        TextBox_r4.Text = ""
        TextBox_r5.Text = ""
        TextBox_r6.Text = ""
        TextBox_r7.Text = ""
        TextBox_r8.Text = ""
        ' All three per-sensor check boxes start checked for each of the eight radio sensors, the
        ' same as the phone check boxes, while the sensor name fields start empty.
        CheckBox_gerkon_r1.Checked = True
        CheckBox_gerkon_r2.Checked = True
        CheckBox_gerkon_r3.Checked = True
        CheckBox_gerkon_r4.Checked = True
        CheckBox_gerkon_r5.Checked = True
        CheckBox_gerkon_r6.Checked = True
        CheckBox_gerkon_r7.Checked = True
        CheckBox_gerkon_r8.Checked = True
        CheckBox_test_r1.Checked = True
        CheckBox_test_r2.Checked = True
        CheckBox_test_r3.Checked = True
        CheckBox_test_r4.Checked = True
        CheckBox_test_r5.Checked = True
        CheckBox_test_r6.Checked = True
        CheckBox_test_r7.Checked = True
        CheckBox_test_r8.Checked = True
        CheckBox_24h_r1.Checked = True
        CheckBox_24h_r2.Checked = True
        CheckBox_24h_r3.Checked = True
        CheckBox_24h_r4.Checked = True
        CheckBox_24h_r5.Checked = True
        CheckBox_24h_r6.Checked = True
        CheckBox_24h_r7.Checked = True
        CheckBox_24h_r8.Checked = True

        'Термодатчики
        TextBox_1820_1.Text = ""
        TextBox_1820_2.Text = ""
        TextBox_1820_3.Text = ""
        TextBox_1820_4.Text = ""
        TextBox_1820_5.Text = ""
        ' Each address field is reset to sixteen zero characters rather than left empty, so it
        ' keeps a fixed-length value.
        TextBox_adres_1820_1.Text = "0000000000000000"
        TextBox_adres_1820_2.Text = "0000000000000000"
        TextBox_adres_1820_3.Text = "0000000000000000"
        TextBox_adres_1820_4.Text = "0000000000000000"
        TextBox_adres_1820_5.Text = "0000000000000000"
        ' The shown Tmin_1821 and Tmax handlers substitute 5 and 40 for bad input, and both values
        ' lie inside -55..125, so those handlers keep these texts as they are.
        TextBox_Tmin_1821.Text = "5"
        TextBox_Tmax_1821.Text = "40"
        TextBox_Tmin_1820_1.Text = "5"
        TextBox_Tmax_1820_1.Text = "40"
        TextBox_Tmin_1820_2.Text = "5"
        TextBox_Tmax_1820_2.Text = "40"
        TextBox_Tmin_1820_3.Text = "5"
        TextBox_Tmax_1820_3.Text = "40"
        TextBox_Tmin_1820_4.Text = "5"
        TextBox_Tmax_1820_4.Text = "40"
        TextBox_Tmin_1820_5.Text = "5"
        TextBox_Tmax_1820_5.Text = "40"
        ' Traced through its handler, "-99" passes the character scan, is below -55, is written
        ' back as the same text, and then matches -99, so ComboBox_out3 is enabled. If the field
        ' already holds "-99", no TextChanged is raised and ComboBox_out3 is left as it was. This
        ' reset comes after the lists so that ComboBox_out3 ends in the state this handler sets.
        TextBox_Tn.Text = "-99"
        TextBox_Tn_Radio5.Text = "-99"
    End Sub

#End Region

End Class
