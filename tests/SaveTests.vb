Imports System.Text.RegularExpressions

Public Class SaveTests
    Inherits FormTest

    ''' <summary>Byte n of the settings image, from its hex text.</summary>
    Private Shared Function ImageByte(ByVal image As String, ByVal n As Integer) As String
        ' Each byte is two hex digits, so byte n starts at character 2n.
        Return image.Substring(2 * n, 2)
    End Function

    <Fact>
    Public Sub Save_writes_the_php_file_with_image_and_checksum()
        ' A new folder for each run, so the file found can only come from this save.
        Dim file = Path.Combine(NewFolder(), "config.php")
        form.TextBox_phone1.Text = "+79001234567"
        form.CheckBox_sms2.Checked = False
        form.TextBox_220_porog.Text = "12.5"
        form.ComboBox_out1.SelectedIndex = 3
        form.CheckBox_gprs.Checked = True
        form.TextBox_Tmin_1820_1.Text = "-20"

        ' The path is typed into the save dialog; an empty list means no message box appeared.
        Assert.Empty(Answer(Sub() form.Button_save.PerformClick(), file))

        Dim bytes = IO.File.ReadAllBytes(file)
        Assert.Equal(AscW("<"), CInt(bytes(0)))
        ' 2048 hex digits are the 1024 image bytes, and one more hex pair is the checksum byte.
        Dim found = Regex.Match(Text.Encoding.ASCII.GetString(bytes),
            "^<\?php\r\n//config for oko-u, version 3\.4, [^\r\n]*\r\necho ""UZ([0-9A-F]{2048})([0-9A-F]{2})"";\r\n\?>\r\n$")
        Assert.True(found.Success)
        Dim image = found.Groups(1).Value
        Dim sum = 0
        ' The checksum is the byte sum kept in 0 to 255 and written as two uppercase hex digits;
        ' bytes totalling 300 would give 2C.
        For n = 0 To 1023
            sum = (sum + Convert.ToInt32(ImageByte(image, n), 16)) Mod 256
        Next
        Assert.Equal(sum.ToString("X2"), found.Groups(2).Value)

        Assert.Equal("21", ImageByte(image, 0))
        Assert.Equal("FD", ImageByte(image, 1))
        ' 7D is 125, the 12.5 threshold in tenths.
        Assert.Equal("7D", ImageByte(image, 6))
        Assert.Equal("03", ImageByte(image, 27))
        ' The sixteen bytes from offset &H39 hold the first phone number as a dial command.
        Assert.Equal("ATD+79001234567;", Text.Encoding.ASCII.GetString(Enumerable.Range(0, 16).Select(Function(k) Convert.ToByte(ImageByte(image, &H39 + k), 16)).ToArray()))
        Assert.Equal("6C", ImageByte(image, 296))
    End Sub

    <Fact>
    Public Sub Cancel_writes_nothing_and_the_proposed_name_saves()
        Dim folder = NewFolder()
        Dim previous = Environment.CurrentDirectory
        ' The working folder is switched to an empty one and restored in Finally, so the cancelled
        ' save can be shown to leave it empty.
        Environment.CurrentDirectory = folder
        Try
            Assert.Empty(Answer(Sub() form.Button_save.PerformClick(), Nothing))
            Assert.Empty(Directory.GetFileSystemEntries(folder))

            ' The dialog opens in the folder last used, so the file is looked for where it says.
            Assert.Empty(Answer(Sub() form.Button_save.PerformClick(), ""))
            ' Given "", the dialog's proposed name is accepted, and FileName holds the full path
            ' that was written.
            Assert.True(IO.File.Exists(form.SaveFileDialog1.FileName))
            IO.File.Delete(form.SaveFileDialog1.FileName)
        Finally
            Environment.CurrentDirectory = previous
        End Try
    End Sub

    <Fact>
    Public Sub A_field_Save_rejects_stops_it_with_its_message()
        Dim file = Path.Combine(NewFolder(), "config.php")
        ' Three digits pass the typing rule, which only caps the PIN at four, but Save refuses
        ' them.
        form.TextBox_pin.Text = "123"
        Assert.Equal({"Неверно указан секретный код"}, Answer(Sub() form.Button_save.PerformClick(), file))
        Assert.False(IO.File.Exists(file))
    End Sub

End Class
