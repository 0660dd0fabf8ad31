' Initialises the form when it loads. It shows the About dialog modally, then fills the
' input-mode, output-mode and delay combo boxes with fixed item lists. After that it calls
' set_default and set_tips and opens a support page in the embedded browser. Each item's position
' in its list carries the meaning, so item order must stay as written.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ShowDialog is modal, so the lists below are filled only after the About window is
        ' closed.
        About.ShowDialog()

        'Заполняем данные выпадающих меню
        ComboBox_vx3.Items.Clear()
        ComboBox_vx3.Items.Add("прямой")
        ComboBox_vx3.Items.Add("инверсный")
        ComboBox_vx3.Items.Add("импульсный")
        ComboBox_vx3.Items.Add("охранный")
        ComboBox_out1.Items.Clear()
        ComboBox_out1.Items.Add("Светодиод")
        Dim i As Integer
        ' Each output list ends up with 256 items: index 0 is the fixed function, index i from 1
        ' to 254 is an i*5 s pulse (index 3 gives 15 s), and index 255 is the bistable mode.
        For i = 1 To 254
            ComboBox_out1.Items.Add("пользовательский режим, импульс " & i * 5 & "с")
        Next
        ComboBox_out1.Items.Add("пользовательский, бистабильный режим")
        ComboBox_out2.Items.Clear()
        ComboBox_out2.Items.Add("Сирена")
        For i = 1 To 254
            ComboBox_out2.Items.Add("пользовательский режим, импульс " & i * 5 & "с")
        Next
        ComboBox_out2.Items.Add("пользовательский, бистабильный режим")
        ComboBox_out3.Items.Clear()
        ComboBox_out3.Items.Add("Реле")
        For i = 1 To 254
            ComboBox_out3.Items.Add("пользовательский режим, импульс " & i * 5 & "с")
        Next
        ComboBox_out3.Items.Add("пользовательский, бистабильный режим")
        ComboBox_vx1_delay.Items.Clear()
        ComboBox_vx1_delay.Items.Add("выключена задержка тревоги")
        ' Index 0 turns the delay off and index i gives i*10 seconds, so index 9 is
        ' 90 s.
        For i = 1 To 9
            ComboBox_vx1_delay.Items.Add("задержка на тревогу " & i * 10 & "с")
        Next
        ComboBox_vx3_delay.Items.Clear()
        ComboBox_vx3_delay.Items.Add("выключена задержка постановки на охрану")
        For i = 1 To 9
            ComboBox_vx3_delay.Items.Add("задержка постановки на охрану " & i * 10 & "с")
        Next

        'Устанавливаем значения по умолчанию
        set_default()

        set_tips()

        'Ссылки на вебсайт
        WebBrowser1.Navigate(New Uri("http://configurator-support.example/cf/"))

    End Sub

End Class
