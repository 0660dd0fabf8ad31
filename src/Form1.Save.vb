' Turns the form's validated settings into a PHP file that echoes one configuration string, and
' filters what can be typed into the four phone boxes. Button_save_Click checks the required
' fields in turn and stops at the first bad one with a message. It then calls fill_send_eeprom and
' save_file_php in that order, because save_file_php reads SEND_EEPROM as it stands at that point.
' save_file_php proposes a file name from the clock, asks for a path, and writes "UZ", SEND_EEPROM
' and a two-hex-digit checksum inside an echo statement. The phone handlers cut each box at its
' first character that is not a digit or a leading "+", then cap it at max_len_phone.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is written unless the dialog returns OK; the file is then created and reopened
    ''' through the Scripting.FileSystemObject COM object.
    ''' </summary>
    Private Sub save_file_php()

        ' Both variables are declared without a type, so they are Object and every call on them
        ' below is late bound, resolved only at run time.
        Dim FileSystemObject, TextFile

        SaveFileDialog1.Title = "Сохранить в файл конфигурацию"
        Dim strFilter As String = "Files (*.php)|*.php"
        SaveFileDialog1.Filter = strFilter
        SaveFileDialog1.FilterIndex = 2
        ' The default file name comes from the current date and time in the current culture's
        ' format. Dots, slashes and colons are dropped and spaces become "_", so
        ' "dd.MM.yyyy HH:mm:ss" turns into "ddMMyyyy_HHmmss" and "MM/dd/yyyy" into "MMddyyyy".
        Dim strName As String = CStr(Now())
        ' FileName is cleared first because the loop below appends to it; without this, the name
        ' left from the last save would prefix the new one.
        SaveFileDialog1.FileName = ""
        Dim j As Int16
        For j = 1 To Len(strName)
            If Mid(strName, j, 1) = "." Then
            ElseIf Mid(strName, j, 1) = "/" Then
            ElseIf Mid(strName, j, 1) = ":" Then
            ElseIf Mid(strName, j, 1) = " " Then
                SaveFileDialog1.FileName = SaveFileDialog1.FileName + "_"
            Else
                SaveFileDialog1.FileName = SaveFileDialog1.FileName + Mid(strName, j, 1)
            End If
        Next
        ' Cancel leaves the proposed name in FileName, so only OK goes on to write the file.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

            Dim file_name As String

            file_name = SaveFileDialog1.FileName
            ' CreateTextFile makes the file, then GetFile and OpenAsTextStream(8, -2) reopen it
            ' for appending (8) in the system default encoding (-2), and TextFile is replaced by
            ' that stream.
            FileSystemObject = CreateObject("Scripting.FileSystemObject")
            FileSystemObject.CreateTextFile(file_name)
            TextFile = FileSystemObject.GetFile(file_name)
            TextFile = TextFile.OpenAsTextStream(8, -2)

            Dim j_2 As Int16
            Dim check_sum_hex As String

            Dim check_sum
            check_sum = 0
            ' Adds each two-character hex pair of SEND_EEPROM modulo 256: for "FF02" the sum is
            ' 255, then 255 + 2 = 257 drops to 1, giving "01". One pair adds at most 255, so a
            ' single subtraction keeps the sum within 0 to 255. An empty SEND_EEPROM skips the
            ' loop and gives "00", and with an odd length the last lone character is not summed. A
            ' pair that is not valid hex makes CShort throw, which reaches max_err in
            ' Button_save_Click.
            For j_2 = 0 To Len(SEND_EEPROM) - 2 Step 2
                check_sum = check_sum + CShort("&H" + Mid(SEND_EEPROM, 1 + j_2, 2))
                If check_sum > 255 Then
                    check_sum = check_sum - 256
                End If
            Next
            ' Values 0 to 15 give a single hex digit, so a leading "0" keeps the checksum exactly
            ' two characters, e.g. 10 becomes "0A".
            If check_sum <= 15 Then check_sum_hex = "0" + Hex(check_sum) Else check_sum_hex = Hex(check_sum)

            ' The file gets four lines: the PHP open tag, a comment with the current time, an echo
            ' of the quoted "UZ" + SEND_EEPROM + checksum, and the close tag. Chr(34) supplies the
            ' double quotes.
            TextFile.write("<?php" + vbCrLf)
            TextFile.write("//config for oko-u, version 3.4, " + CStr(Now()) + vbCrLf)
            TextFile.write("echo " + Chr(34) + "UZ" + SEND_EEPROM + check_sum_hex + Chr(34) + ";" + vbCrLf)

            TextFile.write("?>" + vbCrLf)

            TextFile.Close()
        End If
        ' This runs outside the If, so pending window messages are processed whether the user
        ' saved or cancelled.
        Application.DoEvents()

    End Sub

    Private Sub Button_default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_default.Click
        set_default()
    End Sub

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        ' Any run-time error from here on, including one raised inside fill_send_eeprom or
        ' save_file_php, jumps to max_err and is only shown in a message box.
        On Error GoTo max_err
        'проверка на наличие всех парамметров


        If TextBox_220_porog.Text = "" Then
            MsgBox("Введите пороговое напряжение внешнего питания для определения вкл или выкл 220В")
            Exit Sub
        End If
        If TextBox_akum_porog.Text = "" Then
            MsgBox("Введите пороговое напряжение внешнего питания для определения разряда резервного аккумулятора")
            Exit Sub
        End If


        ' Only the length of each sensor address is checked: it must be exactly 16 characters,
        ' whatever they are.
        If Len(TextBox_adres_1820_1.Text) <> 16 Then
            MsgBox("Неверная длина адреса датчика DS1820 номер 1")
            Exit Sub
        End If
        If Len(TextBox_adres_1820_2.Text) <> 16 Then
            MsgBox("Неверная длина адреса датчика DS1820 номер 2")
            Exit Sub
        End If
        If Len(TextBox_adres_1820_3.Text) <> 16 Then
            MsgBox("Неверная длина адреса датчика DS1820 номер 3")
            Exit Sub
        End If
        If Len(TextBox_adres_1820_4.Text) <> 16 Then
            MsgBox("Неверная длина адреса датчика DS1820 номер 4")
            Exit Sub
        End If
        If Len(TextBox_adres_1820_5.Text) <> 16 Then
            MsgBox("Неверная длина адреса датчика DS1820 номер 5")
            Exit Sub
        End If


        Dim str_check As String

        ' Temperature-type fields are rejected when empty or when they hold nothing but a sign. So
        ' "-" or "+" alone fails while "-5" passes; other content is not checked here.
        str_check = TextBox_Tmax_1820_1.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1820 номер 1")
            Exit Sub
        End If
        str_check = TextBox_Tmax_1820_2.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1820 номер 2")
            Exit Sub
        End If
        str_check = TextBox_Tmax_1820_3.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1820 номер 3")
            Exit Sub
        End If
        str_check = TextBox_Tmax_1820_4.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1820 номер 4")
            Exit Sub
        End If
        str_check = TextBox_Tmax_1820_5.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1820 номер 5")
            Exit Sub
        End If

        str_check = TextBox_Tmax_1821.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmax датчика DS1821")
            Exit Sub
        End If

        str_check = TextBox_Tmin_1820_1.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1820 номер 1")
            Exit Sub
        End If
        str_check = TextBox_Tmin_1820_2.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1820 номер 2")
            Exit Sub
        End If
        str_check = TextBox_Tmin_1820_3.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1820 номер 3")
            Exit Sub
        End If
        str_check = TextBox_Tmin_1820_4.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1820 номер 4")
            Exit Sub
        End If
        str_check = TextBox_Tmin_1820_5.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1820 номер 5")
            Exit Sub
        End If
        str_check = TextBox_Tmin_1821.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тmin датчика DS1821")
            Exit Sub
        End If

        str_check = TextBox_Tn.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тn датчика DS1821")
            Exit Sub
        End If

        str_check = TextBox_Tn_Radio5.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано Тn датчика DS1820 №5")
            Exit Sub
        End If

        str_check = TextBox_period.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указано периодичность")
            Exit Sub
        End If

        ' The pulse counter and the transmitter code must each be exactly five characters long;
        ' their content is not checked.
        str_check = TextBox_pulse.Text
        If Len(str_check) <> 5 Then
            MsgBox("Неверно указан счетчик импульсов")
            Exit Sub
        End If
        str_check = TextBox_tx_code.Text
        If Len(str_check) <> 5 Then
            MsgBox("Неверно указан код передатчика")
            Exit Sub
        End If

        str_check = TextBox_balanse.Text
        If str_check = "-" Or str_check = "+" Or str_check = "" Then
            MsgBox("Неверно указан порог баланса")
            Exit Sub
        End If

        ' The PIN must be exactly four characters, of any kind.
        str_check = TextBox_pin.Text
        If Len(str_check) <> 4 Then
            MsgBox("Неверно указан секретный код")
            Exit Sub
        End If

        ' This line is reached only when every field above passes; an early Exit Sub means this
        ' handler neither calls fill_send_eeprom nor writes a file.
        fill_send_eeprom()

        save_file_php()

        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
max_err:
        MsgBox(Err.Description)
    End Sub


    ''' <summary>
    ''' Keeps only digits, plus a "+" at position 1. The first other character cuts the text just
    ''' before it, so "12a3b" becomes "12" and "7+9" becomes "7", while "+79" stays.
    ''' </summary>
    Private Sub TextBox_phone1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_phone1.TextChanged
        Dim x As Integer
        Dim str_check As String

        ' str_check is a copy taken before any change, so the loop runs over the original length
        ' even after Text is shortened. Later cuts at higher positions leave the shorter text as
        ' it is, because Mid returns the whole string when the count exceeds its length.
        str_check = TextBox_phone1.Text
        If str_check <> "" Then
            For x = 1 To Len(str_check)
                If Mid(str_check, x, 1) <> "0" And Mid(str_check, x, 1) <> "1" And Mid(str_check, x, 1) <> "2" _
                        And Mid(str_check, x, 1) <> "3" And Mid(str_check, x, 1) <> "4" _
                        And Mid(str_check, x, 1) <> "5" And Mid(str_check, x, 1) <> "6" _
                        And Mid(str_check, x, 1) <> "7" And Mid(str_check, x, 1) <> "8" _
                        And Mid(str_check, x, 1) <> "9" Then
                    If Mid(str_check, x, 1) = "+" And x = 1 Then Continue For
                    ' Assigning a different Text raises TextChanged again. That nested call sees
                    ' the already cut text, which passes the checks, so the recursion stops there.
                    TextBox_phone1.Text = Mid(TextBox_phone1.Text, 1, x - 1)
                End If
            Next
            ' After the character filter, text longer than max_len_phone is cut to that many
            ' characters. Setting Text re-raises this handler, which then finds nothing left to
            ' cut.
            If Len(TextBox_phone1.Text) > max_len_phone Then
                TextBox_phone1.Text = Mid(TextBox_phone1.Text, 1, max_len_phone)
            End If
        End If
    End Sub


    ''' <summary>
    ''' This applies the same digit filter and max_len_phone cap as TextBox_phone1_TextChanged, to
    ''' TextBox_phone2.
    ''' </summary>
    Private Sub TextBox_phone2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_phone2.TextChanged
        Dim x As Integer
        Dim str_check As String

        str_check = TextBox_phone2.Text
        If str_check <> "" Then
            For x = 1 To Len(str_check)
                If Mid(str_check, x, 1) <> "0" And Mid(str_check, x, 1) <> "1" And Mid(str_check, x, 1) <> "2" _
                        And Mid(str_check, x, 1) <> "3" And Mid(str_check, x, 1) <> "4" _
                        And Mid(str_check, x, 1) <> "5" And Mid(str_check, x, 1) <> "6" _
                        And Mid(str_check, x, 1) <> "7" And Mid(str_check, x, 1) <> "8" _
                        And Mid(str_check, x, 1) <> "9" Then
                    If Mid(str_check, x, 1) = "+" And x = 1 Then Continue For
                    TextBox_phone2.Text = Mid(TextBox_phone2.Text, 1, x - 1)
                End If
            Next
            If Len(TextBox_phone2.Text) > max_len_phone Then
                TextBox_phone2.Text = Mid(TextBox_phone2.Text, 1, max_len_phone)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This applies the same digit filter and max_len_phone cap as TextBox_phone1_TextChanged, to
    ''' TextBox_phone3.
    ''' </summary>
    Private Sub TextBox_phone3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_phone3.TextChanged
        Dim x As Integer
        Dim str_check As String

        str_check = TextBox_phone3.Text
        If str_check <> "" Then
            For x = 1 To Len(str_check)
                If Mid(str_check, x, 1) <> "0" And Mid(str_check, x, 1) <> "1" And Mid(str_check, x, 1) <> "2" _
                        And Mid(str_check, x, 1) <> "3" And Mid(str_check, x, 1) <> "4" _
                        And Mid(str_check, x, 1) <> "5" And Mid(str_check, x, 1) <> "6" _
                        And Mid(str_check, x, 1) <> "7" And Mid(str_check, x, 1) <> "8" _
                        And Mid(str_check, x, 1) <> "9" Then
                    If Mid(str_check, x, 1) = "+" And x = 1 Then Continue For
                    TextBox_phone3.Text = Mid(TextBox_phone3.Text, 1, x - 1)
                End If
            Next
            If Len(TextBox_phone3.Text) > max_len_phone Then
                TextBox_phone3.Text = Mid(TextBox_phone3.Text, 1, max_len_phone)
            End If
        End If
    End Sub
    ''' <summary>
    ''' This applies the same digit filter and max_len_phone cap as TextBox_phone1_TextChanged, to
    ''' TextBox_phone4.
    ''' </summary>
    Private Sub TextBox_phone4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_phone4.TextChanged
        Dim x As Integer
        Dim str_check As String

        str_check = TextBox_phone4.Text
        If str_check <> "" Then
            For x = 1 To Len(str_check)
                If Mid(str_check, x, 1) <> "0" And Mid(str_check, x, 1) <> "1" And Mid(str_check, x, 1) <> "2" _
                        And Mid(str_check, x, 1) <> "3" And Mid(str_check, x, 1) <> "4" _
                        And Mid(str_check, x, 1) <> "5" And Mid(str_check, x, 1) <> "6" _
                        And Mid(str_check, x, 1) <> "7" And Mid(str_check, x, 1) <> "8" _
                        And Mid(str_check, x, 1) <> "9" Then
                    If Mid(str_check, x, 1) = "+" And x = 1 Then Continue For
                    TextBox_phone4.Text = Mid(TextBox_phone4.Text, 1, x - 1)
                End If
            Next
            If Len(TextBox_phone4.Text) > max_len_phone Then
                TextBox_phone4.Text = Mid(TextBox_phone4.Text, 1, max_len_phone)
            End If
        End If
    End Sub

End Class
