''' <summary>
''' Sets a sample of text boxes, check boxes and a combo box away from their start values, clicks
''' Default, checks that each control holds its start value again, and expects Save to give an empty
''' Answer result both before the edits and after the reset.
''' </summary>
Public Class DefaultTests
    Inherits FormTest

    <Fact>
    Public Sub Default_button_restores_the_start_values_and_Save_accepts_them()
        Dim folder = NewFolder()
        ' An empty result before any edit shows that the untouched form already passes Save, so a
        ' failure at the end points at what Default set.
        Assert.Empty(Answer(Sub() form.Button_save.PerformClick(), Path.Combine(folder, "start.php")))

        form.TextBox_phone3.Text = "123"
        form.CheckBox_ring2.Checked = False
        form.TextBox_pin.Text = "4321"
        form.ComboBox_out2.SelectedIndex = 255
        form.CheckBox_output2.Checked = True
        form.TextBox_akum_porog.Text = "10.5"
        form.CheckBox_gprs.Checked = True
        form.TextBox_port.Text = "8080"
        form.CheckBox_test_r5.Checked = False
        form.TextBox_adres_1820_3.Text = "0123456789ABCDEF"
        form.TextBox_Tmax_1820_4.Text = "60"
        form.TextBox_Tn.Text = "20"

        form.Button_default.PerformClick()

        Assert.Equal("", form.TextBox_phone3.Text)
        Assert.True(form.CheckBox_ring2.Checked)
        Assert.Equal("1234", form.TextBox_pin.Text)
        Assert.Equal(0, form.ComboBox_out2.SelectedIndex)
        Assert.False(form.CheckBox_output2.Checked)
        Assert.Equal("11.2", form.TextBox_akum_porog.Text)
        Assert.False(form.CheckBox_gprs.Checked)
        Assert.Equal("80", form.TextBox_port.Text)
        Assert.True(form.CheckBox_test_r5.Checked)
        Assert.Equal("0000000000000000", form.TextBox_adres_1820_3.Text)
        Assert.Equal("40", form.TextBox_Tmax_1820_4.Text)
        Assert.Equal("-99", form.TextBox_Tn.Text)
        ' ComboBox_out3 is never changed here, so this checks that Default leaves it enabled.
        Assert.True(form.ComboBox_out3.Enabled)

        ' Both saves go to the same new folder under different file names.
        Assert.Empty(Answer(Sub() form.Button_save.PerformClick(), Path.Combine(folder, "default.php")))
    End Sub

End Class
