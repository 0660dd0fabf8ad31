' Loads a hex configuration dump chosen by the user, checks its layout and one-byte checksum, then
' calls set_config. The text after the first "UZ" must hold at least 2050 characters: 1024 hex
' byte pairs and a two-digit checksum. A 15-character field at position 2051, when present, is
' shown in Label_imei_. Format errors clear the fields and stop, but a checksum mismatch only
' warns.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_open.Click


        Dim mask As String
        mask = " Open Files (*.php)|*.php"

        CommonDialog1Open.Filter = mask
        CommonDialog1Open.FilterIndex = 2
        ' Only permit valid path and file names
        CommonDialog1Open.CheckFileExists = True
        CommonDialog1Open.CheckPathExists = True


        CommonDialog1Open.ShowReadOnly = False
        ' Clearing the name lets the check below detect a cancelled dialog.
        CommonDialog1Open.FileName = ""


        CommonDialog1Open.ShowDialog()

        If CommonDialog1Open.FileName <> "" Then
            Label_imei_.Text = ""
            Text_file_name.Text = CommonDialog1Open.FileName
            Text_file_name.SelectionLength = Len(Text_file_name.Text)

            txtStatus.Text = My.Computer.FileSystem.ReadAllText(CommonDialog1Open.FileName)
            Dim index As Integer
            index = InStr(1, txtStatus.Text, "UZ", CompareMethod.Text) ' Определяем положение в строке, начиная с 1.
            If index > 0 AndAlso (Len(txtStatus.Text) - index - 1) > 0 Then
                ' Keeps everything after "UZ"; a file where the marker ends the text is rejected
                ' instead.
                txtStatus.Text = Mid(txtStatus.Text, index + 2, Len(txtStatus.Text) - index - 1)
            Else
                txtStatus.Text = ""
                Text_file_name.Text = ""
                MsgBox("Файл не верного формата")
                Exit Sub
            End If

            If Len(txtStatus.Text) >= 2065 Then
                Label_imei_.Text = Mid(txtStatus.Text, 2051, 15)
            End If

            If Len(txtStatus.Text) < 2050 Then
                txtStatus.Text = ""
                Text_file_name.Text = ""
                MsgBox("Файл не верного формата")
                Exit Sub
            End If

            ' Drops the trailing field so txtStatus holds exactly the data and the checksum.
            txtStatus.Text = Mid(txtStatus.Text, 1, 2050)
            Dim summ_data As Integer
            Dim data_byte As Integer
            summ_data = 0
            For index = 1 To 1024
                data_byte = "&H" & Mid(txtStatus.Text, index * 2 - 1, 2)
                summ_data = summ_data + data_byte

                ' Each byte is at most 255, so one subtraction keeps the sum modulo 256: FF then
                ' 02 gives 257, stored as 01.
                If (summ_data > 255) Then
                    summ_data = summ_data - 256
                End If
            Next

            data_byte = "&H" & Mid(txtStatus.Text, 2049, 2)
            If (summ_data <> data_byte) Then
                MsgBox("В файле неверная контрольная сумма!!!")

            End If
            ' Runs even after a checksum warning.
            set_config()

        End If


    End Sub

End Class
