Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button_open = New System.Windows.Forms.Button()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Button_exit = New System.Windows.Forms.Button()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Text_file_name = New System.Windows.Forms.TextBox()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.Label_imei = New System.Windows.Forms.Label()
        Me.Label_imei_ = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CheckBox_oxrana7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana1 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.CheckBox_220V7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_220V1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_oxrana = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox_pin = New System.Windows.Forms.TextBox()
        Me.CheckBox_sirena_oxr = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label_sw = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_ussd = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_balanse = New System.Windows.Forms.TextBox()
        Me.Label_ans = New System.Windows.Forms.Label()
        Me.CheckBox_ans7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ans1 = New System.Windows.Forms.CheckBox()
        Me.Label_ring = New System.Windows.Forms.Label()
        Me.CheckBox_ring7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_ring1 = New System.Windows.Forms.CheckBox()
        Me.Label_sms = New System.Windows.Forms.Label()
        Me.CheckBox_sms7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_sms2 = New System.Windows.Forms.CheckBox()
        Me.Label_phone = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_sms1 = New System.Windows.Forms.CheckBox()
        Me.TextBox_phone1 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone8 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone7 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone6 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone5 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone4 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone3 = New System.Windows.Forms.TextBox()
        Me.TextBox_phone2 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox_i3_ok = New System.Windows.Forms.TextBox()
        Me.TextBox_i3_no = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox_out2 = New System.Windows.Forms.TextBox()
        Me.TextBox_out1 = New System.Windows.Forms.TextBox()
        Me.TextBox_out3 = New System.Windows.Forms.TextBox()
        Me.TextBox_akum_porog = New System.Windows.Forms.TextBox()
        Me.TextBox_220_porog = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_acum_low = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CheckBox_output1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_output2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_output3 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_tx_code = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_pulse = New System.Windows.Forms.TextBox()
        Me.TextBox_220_on = New System.Windows.Forms.TextBox()
        Me.TextBox_220_off = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox_vx3_delay = New System.Windows.Forms.ComboBox()
        Me.ComboBox_vx1_delay = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox_out3 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox_out2 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox_out1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_vx3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox_z4_24h = New System.Windows.Forms.CheckBox()
        Me.CheckBox_vx2_proxod = New System.Windows.Forms.CheckBox()
        Me.TextBox_i4_ok = New System.Windows.Forms.TextBox()
        Me.TextBox_oxrana_on = New System.Windows.Forms.TextBox()
        Me.TextBox_i2_ok = New System.Windows.Forms.TextBox()
        Me.TextBox_i4_no = New System.Windows.Forms.TextBox()
        Me.TextBox_oxrana_of = New System.Windows.Forms.TextBox()
        Me.TextBox_i2_no = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_i1_ok = New System.Windows.Forms.TextBox()
        Me.TextBox_i1_no = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox_gprs = New System.Windows.Forms.CheckBox()
        Me.TextBox_period = New System.Windows.Forms.TextBox()
        Me.TextBox_port = New System.Windows.Forms.TextBox()
        Me.TextBox_ip = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_apn = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CheckBox_gerkon_r7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_gerkon_r1 = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CheckBox_test_r7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_test_r1 = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox_24h_r7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_24h_r2 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox_24h_r1 = New System.Windows.Forms.CheckBox()
        Me.TextBox_r1 = New System.Windows.Forms.TextBox()
        Me.TextBox_r8 = New System.Windows.Forms.TextBox()
        Me.TextBox_r7 = New System.Windows.Forms.TextBox()
        Me.TextBox_r6 = New System.Windows.Forms.TextBox()
        Me.TextBox_r5 = New System.Windows.Forms.TextBox()
        Me.TextBox_r4 = New System.Windows.Forms.TextBox()
        Me.TextBox_r3 = New System.Windows.Forms.TextBox()
        Me.TextBox_r2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TextBox_Tn_Radio5 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox_Tn = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox_adres_1820_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_adres_1820_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_adres_1820_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_adres_1820_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_adres_1820_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmax_1820_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1820_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmax_1820_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1820_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmax_1820_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1820_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmax_1820_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1820_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmax_1820_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1820_1 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_Tmax_1821 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox_1820_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Tmin_1821 = New System.Windows.Forms.TextBox()
        Me.TextBox_1820_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_1820_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_1820_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_1820_2 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_default = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_help = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_open
        '
        Me.Button_open.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_open.Location = New System.Drawing.Point(187, 2)
        Me.Button_open.Name = "Button_open"
        Me.Button_open.Size = New System.Drawing.Size(132, 38)
        Me.Button_open.TabIndex = 0
        Me.Button_open.Text = "Открыть файл с конфигурацией"
        Me.Button_open.UseVisualStyleBackColor = False
        '
        'Button_save
        '
        Me.Button_save.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_save.Location = New System.Drawing.Point(325, 2)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(133, 38)
        Me.Button_save.TabIndex = 1
        Me.Button_save.Text = "Сохранить конфигурацию в файл"
        Me.Button_save.UseVisualStyleBackColor = False
        '
        'Button_exit
        '
        Me.Button_exit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button_exit.Location = New System.Drawing.Point(605, 2)
        Me.Button_exit.Name = "Button_exit"
        Me.Button_exit.Size = New System.Drawing.Size(81, 38)
        Me.Button_exit.TabIndex = 2
        Me.Button_exit.Text = "Выход"
        Me.Button_exit.UseVisualStyleBackColor = False
        '
        'CommonDialog1Open
        '
        Me.CommonDialog1Open.FileName = "OpenFileDialog1"
        '
        'Text_file_name
        '
        Me.Text_file_name.Location = New System.Drawing.Point(77, 12)
        Me.Text_file_name.Name = "Text_file_name"
        Me.Text_file_name.Size = New System.Drawing.Size(104, 20)
        Me.Text_file_name.TabIndex = 3
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(699, 88)
        Me.txtStatus.Multiline = True
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStatus.Size = New System.Drawing.Size(41, 144)
        Me.txtStatus.TabIndex = 4
        Me.txtStatus.Visible = False
        '
        'Label_imei
        '
        Me.Label_imei.AutoSize = True
        Me.Label_imei.Location = New System.Drawing.Point(218, 69)
        Me.Label_imei.Name = "Label_imei"
        Me.Label_imei.Size = New System.Drawing.Size(0, 13)
        Me.Label_imei.TabIndex = 5
        '
        'Label_imei_
        '
        Me.Label_imei_.AutoSize = True
        Me.Label_imei_.Location = New System.Drawing.Point(93, 243)
        Me.Label_imei_.Name = "Label_imei_"
        Me.Label_imei_.Size = New System.Drawing.Size(17, 13)
        Me.Label_imei_.TabIndex = 6
        Me.Label_imei_.Text = "хх"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 58)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(681, 313)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana7)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana8)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana6)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana5)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana4)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana3)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana2)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana1)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V7)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V8)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V6)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V5)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V4)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V3)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V2)
        Me.TabPage1.Controls.Add(Me.CheckBox_220V1)
        Me.TabPage1.Controls.Add(Me.CheckBox_oxrana)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.TextBox_pin)
        Me.TabPage1.Controls.Add(Me.CheckBox_sirena_oxr)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label_sw)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TextBox_ussd)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox_balanse)
        Me.TabPage1.Controls.Add(Me.Label_imei_)
        Me.TabPage1.Controls.Add(Me.Label_ans)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans7)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans8)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans6)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans5)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans4)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans3)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans2)
        Me.TabPage1.Controls.Add(Me.CheckBox_ans1)
        Me.TabPage1.Controls.Add(Me.Label_ring)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring7)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring8)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring6)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring5)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring4)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring3)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring2)
        Me.TabPage1.Controls.Add(Me.CheckBox_ring1)
        Me.TabPage1.Controls.Add(Me.Label_sms)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms7)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms8)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms6)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms5)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms4)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms3)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms2)
        Me.TabPage1.Controls.Add(Me.Label_phone)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CheckBox_sms1)
        Me.TabPage1.Controls.Add(Me.TextBox_phone1)
        Me.TabPage1.Controls.Add(Me.TextBox_phone8)
        Me.TabPage1.Controls.Add(Me.TextBox_phone7)
        Me.TabPage1.Controls.Add(Me.TextBox_phone6)
        Me.TabPage1.Controls.Add(Me.TextBox_phone5)
        Me.TabPage1.Controls.Add(Me.TextBox_phone4)
        Me.TabPage1.Controls.Add(Me.TextBox_phone3)
        Me.TabPage1.Controls.Add(Me.TextBox_phone2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(673, 287)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Основное"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(210, 19)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = "ВКЛ"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Location = New System.Drawing.Point(300, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 13)
        Me.Label56.TabIndex = 74
        Me.Label56.Text = "Охрана"
        '
        'CheckBox_oxrana7
        '
        Me.CheckBox_oxrana7.AutoSize = True
        Me.CheckBox_oxrana7.Checked = True
        Me.CheckBox_oxrana7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana7.Location = New System.Drawing.Point(309, 194)
        Me.CheckBox_oxrana7.Name = "CheckBox_oxrana7"
        Me.CheckBox_oxrana7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana7.TabIndex = 73
        Me.CheckBox_oxrana7.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana8
        '
        Me.CheckBox_oxrana8.AutoSize = True
        Me.CheckBox_oxrana8.Checked = True
        Me.CheckBox_oxrana8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana8.Location = New System.Drawing.Point(309, 222)
        Me.CheckBox_oxrana8.Name = "CheckBox_oxrana8"
        Me.CheckBox_oxrana8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana8.TabIndex = 72
        Me.CheckBox_oxrana8.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana6
        '
        Me.CheckBox_oxrana6.AutoSize = True
        Me.CheckBox_oxrana6.Checked = True
        Me.CheckBox_oxrana6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana6.Location = New System.Drawing.Point(309, 167)
        Me.CheckBox_oxrana6.Name = "CheckBox_oxrana6"
        Me.CheckBox_oxrana6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana6.TabIndex = 71
        Me.CheckBox_oxrana6.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana5
        '
        Me.CheckBox_oxrana5.AutoSize = True
        Me.CheckBox_oxrana5.Checked = True
        Me.CheckBox_oxrana5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana5.Location = New System.Drawing.Point(309, 142)
        Me.CheckBox_oxrana5.Name = "CheckBox_oxrana5"
        Me.CheckBox_oxrana5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana5.TabIndex = 70
        Me.CheckBox_oxrana5.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana4
        '
        Me.CheckBox_oxrana4.AutoSize = True
        Me.CheckBox_oxrana4.Checked = True
        Me.CheckBox_oxrana4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana4.Location = New System.Drawing.Point(309, 116)
        Me.CheckBox_oxrana4.Name = "CheckBox_oxrana4"
        Me.CheckBox_oxrana4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana4.TabIndex = 69
        Me.CheckBox_oxrana4.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana3
        '
        Me.CheckBox_oxrana3.AutoSize = True
        Me.CheckBox_oxrana3.Checked = True
        Me.CheckBox_oxrana3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana3.Location = New System.Drawing.Point(309, 90)
        Me.CheckBox_oxrana3.Name = "CheckBox_oxrana3"
        Me.CheckBox_oxrana3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana3.TabIndex = 68
        Me.CheckBox_oxrana3.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana2
        '
        Me.CheckBox_oxrana2.AutoSize = True
        Me.CheckBox_oxrana2.Checked = True
        Me.CheckBox_oxrana2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana2.Location = New System.Drawing.Point(309, 64)
        Me.CheckBox_oxrana2.Name = "CheckBox_oxrana2"
        Me.CheckBox_oxrana2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana2.TabIndex = 67
        Me.CheckBox_oxrana2.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana1
        '
        Me.CheckBox_oxrana1.AutoSize = True
        Me.CheckBox_oxrana1.Checked = True
        Me.CheckBox_oxrana1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_oxrana1.Location = New System.Drawing.Point(309, 38)
        Me.CheckBox_oxrana1.Name = "CheckBox_oxrana1"
        Me.CheckBox_oxrana1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_oxrana1.TabIndex = 66
        Me.CheckBox_oxrana1.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.Location = New System.Drawing.Point(244, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 13)
        Me.Label58.TabIndex = 65
        Me.Label58.Text = "Питание"
        '
        'CheckBox_220V7
        '
        Me.CheckBox_220V7.AutoSize = True
        Me.CheckBox_220V7.Checked = True
        Me.CheckBox_220V7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V7.Location = New System.Drawing.Point(259, 194)
        Me.CheckBox_220V7.Name = "CheckBox_220V7"
        Me.CheckBox_220V7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V7.TabIndex = 64
        Me.CheckBox_220V7.UseVisualStyleBackColor = True
        '
        'CheckBox_220V8
        '
        Me.CheckBox_220V8.AutoSize = True
        Me.CheckBox_220V8.Checked = True
        Me.CheckBox_220V8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V8.Location = New System.Drawing.Point(259, 222)
        Me.CheckBox_220V8.Name = "CheckBox_220V8"
        Me.CheckBox_220V8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V8.TabIndex = 63
        Me.CheckBox_220V8.UseVisualStyleBackColor = True
        '
        'CheckBox_220V6
        '
        Me.CheckBox_220V6.AutoSize = True
        Me.CheckBox_220V6.Checked = True
        Me.CheckBox_220V6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V6.Location = New System.Drawing.Point(259, 167)
        Me.CheckBox_220V6.Name = "CheckBox_220V6"
        Me.CheckBox_220V6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V6.TabIndex = 62
        Me.CheckBox_220V6.UseVisualStyleBackColor = True
        '
        'CheckBox_220V5
        '
        Me.CheckBox_220V5.AutoSize = True
        Me.CheckBox_220V5.Checked = True
        Me.CheckBox_220V5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V5.Location = New System.Drawing.Point(259, 142)
        Me.CheckBox_220V5.Name = "CheckBox_220V5"
        Me.CheckBox_220V5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V5.TabIndex = 61
        Me.CheckBox_220V5.UseVisualStyleBackColor = True
        '
        'CheckBox_220V4
        '
        Me.CheckBox_220V4.AutoSize = True
        Me.CheckBox_220V4.Checked = True
        Me.CheckBox_220V4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V4.Location = New System.Drawing.Point(259, 116)
        Me.CheckBox_220V4.Name = "CheckBox_220V4"
        Me.CheckBox_220V4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V4.TabIndex = 60
        Me.CheckBox_220V4.UseVisualStyleBackColor = True
        '
        'CheckBox_220V3
        '
        Me.CheckBox_220V3.AutoSize = True
        Me.CheckBox_220V3.Checked = True
        Me.CheckBox_220V3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V3.Location = New System.Drawing.Point(259, 90)
        Me.CheckBox_220V3.Name = "CheckBox_220V3"
        Me.CheckBox_220V3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V3.TabIndex = 59
        Me.CheckBox_220V3.UseVisualStyleBackColor = True
        '
        'CheckBox_220V2
        '
        Me.CheckBox_220V2.AutoSize = True
        Me.CheckBox_220V2.Checked = True
        Me.CheckBox_220V2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V2.Location = New System.Drawing.Point(259, 64)
        Me.CheckBox_220V2.Name = "CheckBox_220V2"
        Me.CheckBox_220V2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V2.TabIndex = 58
        Me.CheckBox_220V2.UseVisualStyleBackColor = True
        '
        'CheckBox_220V1
        '
        Me.CheckBox_220V1.AutoSize = True
        Me.CheckBox_220V1.Checked = True
        Me.CheckBox_220V1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_220V1.Location = New System.Drawing.Point(259, 38)
        Me.CheckBox_220V1.Name = "CheckBox_220V1"
        Me.CheckBox_220V1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_220V1.TabIndex = 57
        Me.CheckBox_220V1.UseVisualStyleBackColor = True
        '
        'CheckBox_oxrana
        '
        Me.CheckBox_oxrana.AutoSize = True
        Me.CheckBox_oxrana.Location = New System.Drawing.Point(581, 258)
        Me.CheckBox_oxrana.Name = "CheckBox_oxrana"
        Me.CheckBox_oxrana.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox_oxrana.TabIndex = 56
        Me.CheckBox_oxrana.Text = "ВКЛ охрану"
        Me.CheckBox_oxrana.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(509, 172)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(113, 13)
        Me.Label53.TabIndex = 55
        Me.Label53.Text = "код смс-управления:"
        '
        'TextBox_pin
        '
        Me.TextBox_pin.Location = New System.Drawing.Point(625, 169)
        Me.TextBox_pin.Name = "TextBox_pin"
        Me.TextBox_pin.Size = New System.Drawing.Size(41, 20)
        Me.TextBox_pin.TabIndex = 54
        '
        'CheckBox_sirena_oxr
        '
        Me.CheckBox_sirena_oxr.AutoSize = True
        Me.CheckBox_sirena_oxr.Location = New System.Drawing.Point(309, 258)
        Me.CheckBox_sirena_oxr.Name = "CheckBox_sirena_oxr"
        Me.CheckBox_sirena_oxr.Size = New System.Drawing.Size(262, 17)
        Me.CheckBox_sirena_oxr.TabIndex = 53
        Me.CheckBox_sirena_oxr.Text = "ВКЛ сигналы сирены при пост/снятии охраны"
        Me.CheckBox_sirena_oxr.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(21, 262)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 13)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "ПО прибора:"
        '
        'Label_sw
        '
        Me.Label_sw.AutoSize = True
        Me.Label_sw.Location = New System.Drawing.Point(93, 262)
        Me.Label_sw.Name = "Label_sw"
        Me.Label_sw.Size = New System.Drawing.Size(20, 13)
        Me.Label_sw.TabIndex = 49
        Me.Label_sw.Text = "х.х"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(495, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "USSD-запрос баланса:"
        '
        'TextBox_ussd
        '
        Me.TextBox_ussd.Location = New System.Drawing.Point(625, 192)
        Me.TextBox_ussd.Name = "TextBox_ussd"
        Me.TextBox_ussd.Size = New System.Drawing.Size(41, 20)
        Me.TextBox_ussd.TabIndex = 47
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "IMEI прибора:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(487, 218)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(142, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Порог баланса SIM-карты:"
        '
        'TextBox_balanse
        '
        Me.TextBox_balanse.Location = New System.Drawing.Point(635, 215)
        Me.TextBox_balanse.Name = "TextBox_balanse"
        Me.TextBox_balanse.Size = New System.Drawing.Size(32, 20)
        Me.TextBox_balanse.TabIndex = 45
        '
        'Label_ans
        '
        Me.Label_ans.AutoSize = True
        Me.Label_ans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label_ans.Location = New System.Drawing.Point(406, 7)
        Me.Label_ans.Name = "Label_ans"
        Me.Label_ans.Size = New System.Drawing.Size(90, 13)
        Me.Label_ans.TabIndex = 44
        Me.Label_ans.Text = "Автоподнятие"
        '
        'CheckBox_ans7
        '
        Me.CheckBox_ans7.AutoSize = True
        Me.CheckBox_ans7.Checked = True
        Me.CheckBox_ans7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans7.Location = New System.Drawing.Point(427, 194)
        Me.CheckBox_ans7.Name = "CheckBox_ans7"
        Me.CheckBox_ans7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans7.TabIndex = 43
        Me.CheckBox_ans7.UseVisualStyleBackColor = True
        '
        'CheckBox_ans8
        '
        Me.CheckBox_ans8.AutoSize = True
        Me.CheckBox_ans8.Checked = True
        Me.CheckBox_ans8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans8.Location = New System.Drawing.Point(427, 222)
        Me.CheckBox_ans8.Name = "CheckBox_ans8"
        Me.CheckBox_ans8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans8.TabIndex = 42
        Me.CheckBox_ans8.UseVisualStyleBackColor = True
        '
        'CheckBox_ans6
        '
        Me.CheckBox_ans6.AutoSize = True
        Me.CheckBox_ans6.Checked = True
        Me.CheckBox_ans6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans6.Location = New System.Drawing.Point(427, 167)
        Me.CheckBox_ans6.Name = "CheckBox_ans6"
        Me.CheckBox_ans6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans6.TabIndex = 41
        Me.CheckBox_ans6.UseVisualStyleBackColor = True
        '
        'CheckBox_ans5
        '
        Me.CheckBox_ans5.AutoSize = True
        Me.CheckBox_ans5.Checked = True
        Me.CheckBox_ans5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans5.Location = New System.Drawing.Point(427, 142)
        Me.CheckBox_ans5.Name = "CheckBox_ans5"
        Me.CheckBox_ans5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans5.TabIndex = 40
        Me.CheckBox_ans5.UseVisualStyleBackColor = True
        '
        'CheckBox_ans4
        '
        Me.CheckBox_ans4.AutoSize = True
        Me.CheckBox_ans4.Checked = True
        Me.CheckBox_ans4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans4.Location = New System.Drawing.Point(427, 116)
        Me.CheckBox_ans4.Name = "CheckBox_ans4"
        Me.CheckBox_ans4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans4.TabIndex = 39
        Me.CheckBox_ans4.UseVisualStyleBackColor = True
        '
        'CheckBox_ans3
        '
        Me.CheckBox_ans3.AutoSize = True
        Me.CheckBox_ans3.Checked = True
        Me.CheckBox_ans3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans3.Location = New System.Drawing.Point(427, 90)
        Me.CheckBox_ans3.Name = "CheckBox_ans3"
        Me.CheckBox_ans3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans3.TabIndex = 38
        Me.CheckBox_ans3.UseVisualStyleBackColor = True
        '
        'CheckBox_ans2
        '
        Me.CheckBox_ans2.AutoSize = True
        Me.CheckBox_ans2.Checked = True
        Me.CheckBox_ans2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans2.Location = New System.Drawing.Point(427, 64)
        Me.CheckBox_ans2.Name = "CheckBox_ans2"
        Me.CheckBox_ans2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans2.TabIndex = 37
        Me.CheckBox_ans2.UseVisualStyleBackColor = True
        '
        'CheckBox_ans1
        '
        Me.CheckBox_ans1.AutoSize = True
        Me.CheckBox_ans1.Checked = True
        Me.CheckBox_ans1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ans1.Location = New System.Drawing.Point(427, 38)
        Me.CheckBox_ans1.Name = "CheckBox_ans1"
        Me.CheckBox_ans1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ans1.TabIndex = 36
        Me.CheckBox_ans1.UseVisualStyleBackColor = True
        '
        'Label_ring
        '
        Me.Label_ring.AutoSize = True
        Me.Label_ring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label_ring.Location = New System.Drawing.Point(350, 7)
        Me.Label_ring.Name = "Label_ring"
        Me.Label_ring.Size = New System.Drawing.Size(50, 13)
        Me.Label_ring.TabIndex = 35
        Me.Label_ring.Text = "Звонок"
        '
        'CheckBox_ring7
        '
        Me.CheckBox_ring7.AutoSize = True
        Me.CheckBox_ring7.Checked = True
        Me.CheckBox_ring7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring7.Location = New System.Drawing.Point(370, 194)
        Me.CheckBox_ring7.Name = "CheckBox_ring7"
        Me.CheckBox_ring7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring7.TabIndex = 34
        Me.CheckBox_ring7.UseVisualStyleBackColor = True
        '
        'CheckBox_ring8
        '
        Me.CheckBox_ring8.AutoSize = True
        Me.CheckBox_ring8.Checked = True
        Me.CheckBox_ring8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring8.Location = New System.Drawing.Point(370, 222)
        Me.CheckBox_ring8.Name = "CheckBox_ring8"
        Me.CheckBox_ring8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring8.TabIndex = 33
        Me.CheckBox_ring8.UseVisualStyleBackColor = True
        '
        'CheckBox_ring6
        '
        Me.CheckBox_ring6.AutoSize = True
        Me.CheckBox_ring6.Checked = True
        Me.CheckBox_ring6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring6.Location = New System.Drawing.Point(370, 167)
        Me.CheckBox_ring6.Name = "CheckBox_ring6"
        Me.CheckBox_ring6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring6.TabIndex = 32
        Me.CheckBox_ring6.UseVisualStyleBackColor = True
        '
        'CheckBox_ring5
        '
        Me.CheckBox_ring5.AutoSize = True
        Me.CheckBox_ring5.Checked = True
        Me.CheckBox_ring5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring5.Location = New System.Drawing.Point(370, 142)
        Me.CheckBox_ring5.Name = "CheckBox_ring5"
        Me.CheckBox_ring5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring5.TabIndex = 31
        Me.CheckBox_ring5.UseVisualStyleBackColor = True
        '
        'CheckBox_ring4
        '
        Me.CheckBox_ring4.AutoSize = True
        Me.CheckBox_ring4.Checked = True
        Me.CheckBox_ring4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring4.Location = New System.Drawing.Point(370, 116)
        Me.CheckBox_ring4.Name = "CheckBox_ring4"
        Me.CheckBox_ring4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring4.TabIndex = 30
        Me.CheckBox_ring4.UseVisualStyleBackColor = True
        '
        'CheckBox_ring3
        '
        Me.CheckBox_ring3.AutoSize = True
        Me.CheckBox_ring3.Checked = True
        Me.CheckBox_ring3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring3.Location = New System.Drawing.Point(370, 90)
        Me.CheckBox_ring3.Name = "CheckBox_ring3"
        Me.CheckBox_ring3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring3.TabIndex = 29
        Me.CheckBox_ring3.UseVisualStyleBackColor = True
        '
        'CheckBox_ring2
        '
        Me.CheckBox_ring2.AutoSize = True
        Me.CheckBox_ring2.Checked = True
        Me.CheckBox_ring2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring2.Location = New System.Drawing.Point(370, 64)
        Me.CheckBox_ring2.Name = "CheckBox_ring2"
        Me.CheckBox_ring2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring2.TabIndex = 28
        Me.CheckBox_ring2.UseVisualStyleBackColor = True
        '
        'CheckBox_ring1
        '
        Me.CheckBox_ring1.AutoSize = True
        Me.CheckBox_ring1.Checked = True
        Me.CheckBox_ring1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ring1.Location = New System.Drawing.Point(370, 38)
        Me.CheckBox_ring1.Name = "CheckBox_ring1"
        Me.CheckBox_ring1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ring1.TabIndex = 27
        Me.CheckBox_ring1.UseVisualStyleBackColor = True
        '
        'Label_sms
        '
        Me.Label_sms.AutoSize = True
        Me.Label_sms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label_sms.Location = New System.Drawing.Point(247, 3)
        Me.Label_sms.Name = "Label_sms"
        Me.Label_sms.Size = New System.Drawing.Size(33, 13)
        Me.Label_sms.TabIndex = 26
        Me.Label_sms.Text = "SMS"
        '
        'CheckBox_sms7
        '
        Me.CheckBox_sms7.AutoSize = True
        Me.CheckBox_sms7.Checked = True
        Me.CheckBox_sms7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms7.Location = New System.Drawing.Point(218, 194)
        Me.CheckBox_sms7.Name = "CheckBox_sms7"
        Me.CheckBox_sms7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms7.TabIndex = 25
        Me.CheckBox_sms7.UseVisualStyleBackColor = True
        '
        'CheckBox_sms8
        '
        Me.CheckBox_sms8.AutoSize = True
        Me.CheckBox_sms8.Checked = True
        Me.CheckBox_sms8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms8.Location = New System.Drawing.Point(218, 222)
        Me.CheckBox_sms8.Name = "CheckBox_sms8"
        Me.CheckBox_sms8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms8.TabIndex = 24
        Me.CheckBox_sms8.UseVisualStyleBackColor = True
        '
        'CheckBox_sms6
        '
        Me.CheckBox_sms6.AutoSize = True
        Me.CheckBox_sms6.Checked = True
        Me.CheckBox_sms6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms6.Location = New System.Drawing.Point(218, 167)
        Me.CheckBox_sms6.Name = "CheckBox_sms6"
        Me.CheckBox_sms6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms6.TabIndex = 23
        Me.CheckBox_sms6.UseVisualStyleBackColor = True
        '
        'CheckBox_sms5
        '
        Me.CheckBox_sms5.AutoSize = True
        Me.CheckBox_sms5.Checked = True
        Me.CheckBox_sms5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms5.Location = New System.Drawing.Point(218, 142)
        Me.CheckBox_sms5.Name = "CheckBox_sms5"
        Me.CheckBox_sms5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms5.TabIndex = 22
        Me.CheckBox_sms5.UseVisualStyleBackColor = True
        '
        'CheckBox_sms4
        '
        Me.CheckBox_sms4.AutoSize = True
        Me.CheckBox_sms4.Checked = True
        Me.CheckBox_sms4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms4.Location = New System.Drawing.Point(218, 116)
        Me.CheckBox_sms4.Name = "CheckBox_sms4"
        Me.CheckBox_sms4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms4.TabIndex = 21
        Me.CheckBox_sms4.UseVisualStyleBackColor = True
        '
        'CheckBox_sms3
        '
        Me.CheckBox_sms3.AutoSize = True
        Me.CheckBox_sms3.Checked = True
        Me.CheckBox_sms3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms3.Location = New System.Drawing.Point(218, 90)
        Me.CheckBox_sms3.Name = "CheckBox_sms3"
        Me.CheckBox_sms3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms3.TabIndex = 20
        Me.CheckBox_sms3.UseVisualStyleBackColor = True
        '
        'CheckBox_sms2
        '
        Me.CheckBox_sms2.AutoSize = True
        Me.CheckBox_sms2.Checked = True
        Me.CheckBox_sms2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms2.Location = New System.Drawing.Point(218, 64)
        Me.CheckBox_sms2.Name = "CheckBox_sms2"
        Me.CheckBox_sms2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms2.TabIndex = 19
        Me.CheckBox_sms2.UseVisualStyleBackColor = True
        '
        'Label_phone
        '
        Me.Label_phone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label_phone.Location = New System.Drawing.Point(37, 3)
        Me.Label_phone.Name = "Label_phone"
        Me.Label_phone.Size = New System.Drawing.Size(165, 29)
        Me.Label_phone.TabIndex = 18
        Me.Label_phone.Text = "телефон, например,+380671234567"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 222)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Пользователь-8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Пользователь-7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Пользователь-6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Пользователь-5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Пользователь-4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Пользователь-2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Пользователь-3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Пользователь-1"
        '
        'CheckBox_sms1
        '
        Me.CheckBox_sms1.AutoSize = True
        Me.CheckBox_sms1.Checked = True
        Me.CheckBox_sms1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sms1.Location = New System.Drawing.Point(218, 38)
        Me.CheckBox_sms1.Name = "CheckBox_sms1"
        Me.CheckBox_sms1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_sms1.TabIndex = 9
        Me.CheckBox_sms1.UseVisualStyleBackColor = True
        '
        'TextBox_phone1
        '
        Me.TextBox_phone1.Location = New System.Drawing.Point(96, 35)
        Me.TextBox_phone1.Name = "TextBox_phone1"
        Me.TextBox_phone1.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone1.TabIndex = 8
        '
        'TextBox_phone8
        '
        Me.TextBox_phone8.Location = New System.Drawing.Point(96, 219)
        Me.TextBox_phone8.Name = "TextBox_phone8"
        Me.TextBox_phone8.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone8.TabIndex = 7
        '
        'TextBox_phone7
        '
        Me.TextBox_phone7.Location = New System.Drawing.Point(96, 191)
        Me.TextBox_phone7.Name = "TextBox_phone7"
        Me.TextBox_phone7.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone7.TabIndex = 6
        '
        'TextBox_phone6
        '
        Me.TextBox_phone6.Location = New System.Drawing.Point(96, 165)
        Me.TextBox_phone6.Name = "TextBox_phone6"
        Me.TextBox_phone6.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone6.TabIndex = 5
        '
        'TextBox_phone5
        '
        Me.TextBox_phone5.Location = New System.Drawing.Point(96, 139)
        Me.TextBox_phone5.Name = "TextBox_phone5"
        Me.TextBox_phone5.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone5.TabIndex = 4
        '
        'TextBox_phone4
        '
        Me.TextBox_phone4.Location = New System.Drawing.Point(96, 113)
        Me.TextBox_phone4.Name = "TextBox_phone4"
        Me.TextBox_phone4.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone4.TabIndex = 3
        '
        'TextBox_phone3
        '
        Me.TextBox_phone3.Location = New System.Drawing.Point(96, 87)
        Me.TextBox_phone3.Name = "TextBox_phone3"
        Me.TextBox_phone3.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone3.TabIndex = 2
        '
        'TextBox_phone2
        '
        Me.TextBox_phone2.Location = New System.Drawing.Point(96, 61)
        Me.TextBox_phone2.Name = "TextBox_phone2"
        Me.TextBox_phone2.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_phone2.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox_i3_ok)
        Me.TabPage2.Controls.Add(Me.TextBox_i3_no)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.TextBox_out2)
        Me.TabPage2.Controls.Add(Me.TextBox_out1)
        Me.TabPage2.Controls.Add(Me.TextBox_out3)
        Me.TabPage2.Controls.Add(Me.TextBox_akum_porog)
        Me.TabPage2.Controls.Add(Me.TextBox_220_porog)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.TextBox_acum_low)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.CheckBox_output1)
        Me.TabPage2.Controls.Add(Me.CheckBox_output2)
        Me.TabPage2.Controls.Add(Me.CheckBox_output3)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.TextBox_tx_code)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.TextBox_pulse)
        Me.TabPage2.Controls.Add(Me.TextBox_220_on)
        Me.TabPage2.Controls.Add(Me.TextBox_220_off)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.ComboBox_vx3_delay)
        Me.TabPage2.Controls.Add(Me.ComboBox_vx1_delay)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.ComboBox_out3)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.ComboBox_out2)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.ComboBox_out1)
        Me.TabPage2.Controls.Add(Me.ComboBox_vx3)
        Me.TabPage2.Controls.Add(Me.CheckBox_z4_24h)
        Me.TabPage2.Controls.Add(Me.CheckBox_vx2_proxod)
        Me.TabPage2.Controls.Add(Me.TextBox_i4_ok)
        Me.TabPage2.Controls.Add(Me.TextBox_oxrana_on)
        Me.TabPage2.Controls.Add(Me.TextBox_i2_ok)
        Me.TabPage2.Controls.Add(Me.TextBox_i4_no)
        Me.TabPage2.Controls.Add(Me.TextBox_oxrana_of)
        Me.TabPage2.Controls.Add(Me.TextBox_i2_no)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TextBox_i1_ok)
        Me.TabPage2.Controls.Add(Me.TextBox_i1_no)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(673, 287)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Входы и Выходы"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox_i3_ok
        '
        Me.TextBox_i3_ok.Location = New System.Drawing.Point(192, 77)
        Me.TextBox_i3_ok.Name = "TextBox_i3_ok"
        Me.TextBox_i3_ok.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i3_ok.TabIndex = 65
        '
        'TextBox_i3_no
        '
        Me.TextBox_i3_no.Location = New System.Drawing.Point(55, 77)
        Me.TextBox_i3_no.Name = "TextBox_i3_no"
        Me.TextBox_i3_no.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i3_no.TabIndex = 64
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(345, 157)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(97, 29)
        Me.Label57.TabIndex = 63
        Me.Label57.Text = "название выхода в sms"
        '
        'TextBox_out2
        '
        Me.TextBox_out2.Location = New System.Drawing.Point(348, 216)
        Me.TextBox_out2.Name = "TextBox_out2"
        Me.TextBox_out2.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_out2.TabIndex = 59
        Me.TextBox_out2.Visible = False
        '
        'TextBox_out1
        '
        Me.TextBox_out1.Location = New System.Drawing.Point(348, 189)
        Me.TextBox_out1.Name = "TextBox_out1"
        Me.TextBox_out1.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_out1.TabIndex = 58
        Me.TextBox_out1.Visible = False
        '
        'TextBox_out3
        '
        Me.TextBox_out3.Location = New System.Drawing.Point(348, 243)
        Me.TextBox_out3.Name = "TextBox_out3"
        Me.TextBox_out3.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_out3.TabIndex = 57
        '
        'TextBox_akum_porog
        '
        Me.TextBox_akum_porog.Location = New System.Drawing.Point(635, 129)
        Me.TextBox_akum_porog.Name = "TextBox_akum_porog"
        Me.TextBox_akum_porog.Size = New System.Drawing.Size(32, 20)
        Me.TextBox_akum_porog.TabIndex = 56
        '
        'TextBox_220_porog
        '
        Me.TextBox_220_porog.Location = New System.Drawing.Point(329, 129)
        Me.TextBox_220_porog.Name = "TextBox_220_porog"
        Me.TextBox_220_porog.Size = New System.Drawing.Size(32, 20)
        Me.TextBox_220_porog.TabIndex = 55
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(375, 132)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(117, 13)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "разряд аккумулятора"
        '
        'TextBox_acum_low
        '
        Me.TextBox_acum_low.Location = New System.Drawing.Point(493, 129)
        Me.TextBox_acum_low.Name = "TextBox_acum_low"
        Me.TextBox_acum_low.Size = New System.Drawing.Size(136, 20)
        Me.TextBox_acum_low.TabIndex = 53
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(3, 158)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(42, 13)
        Me.Label54.TabIndex = 52
        Me.Label54.Text = "охрана"
        '
        'CheckBox_output1
        '
        Me.CheckBox_output1.AutoSize = True
        Me.CheckBox_output1.Location = New System.Drawing.Point(447, 191)
        Me.CheckBox_output1.Name = "CheckBox_output1"
        Me.CheckBox_output1.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_output1.TabIndex = 51
        Me.CheckBox_output1.Text = "ВКЛ выход-1"
        Me.CheckBox_output1.UseVisualStyleBackColor = True
        '
        'CheckBox_output2
        '
        Me.CheckBox_output2.AutoSize = True
        Me.CheckBox_output2.Location = New System.Drawing.Point(447, 218)
        Me.CheckBox_output2.Name = "CheckBox_output2"
        Me.CheckBox_output2.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_output2.TabIndex = 50
        Me.CheckBox_output2.Text = "ВКЛ выход-2"
        Me.CheckBox_output2.UseVisualStyleBackColor = True
        '
        'CheckBox_output3
        '
        Me.CheckBox_output3.AutoSize = True
        Me.CheckBox_output3.Location = New System.Drawing.Point(447, 245)
        Me.CheckBox_output3.Name = "CheckBox_output3"
        Me.CheckBox_output3.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_output3.TabIndex = 49
        Me.CheckBox_output3.Text = "ВКЛ выход-3"
        Me.CheckBox_output3.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(472, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(125, 13)
        Me.Label52.TabIndex = 48
        Me.Label52.Text = "код радиопередатчика:"
        '
        'TextBox_tx_code
        '
        Me.TextBox_tx_code.Location = New System.Drawing.Point(600, 3)
        Me.TextBox_tx_code.Name = "TextBox_tx_code"
        Me.TextBox_tx_code.Size = New System.Drawing.Size(67, 20)
        Me.TextBox_tx_code.TabIndex = 47
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(490, 161)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(107, 13)
        Me.Label51.TabIndex = 46
        Me.Label51.Text = "счетчик импульсов:"
        '
        'TextBox_pulse
        '
        Me.TextBox_pulse.Location = New System.Drawing.Point(600, 158)
        Me.TextBox_pulse.Name = "TextBox_pulse"
        Me.TextBox_pulse.Size = New System.Drawing.Size(67, 20)
        Me.TextBox_pulse.TabIndex = 45
        '
        'TextBox_220_on
        '
        Me.TextBox_220_on.Location = New System.Drawing.Point(192, 129)
        Me.TextBox_220_on.Name = "TextBox_220_on"
        Me.TextBox_220_on.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_220_on.TabIndex = 44
        '
        'TextBox_220_off
        '
        Me.TextBox_220_off.Location = New System.Drawing.Point(55, 129)
        Me.TextBox_220_off.Name = "TextBox_220_off"
        Me.TextBox_220_off.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_220_off.TabIndex = 43
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(11, 132)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 13)
        Me.Label50.TabIndex = 42
        Me.Label50.Text = "220В"
        '
        'ComboBox_vx3_delay
        '
        Me.ComboBox_vx3_delay.FormattingEnabled = True
        Me.ComboBox_vx3_delay.Location = New System.Drawing.Point(329, 77)
        Me.ComboBox_vx3_delay.Name = "ComboBox_vx3_delay"
        Me.ComboBox_vx3_delay.Size = New System.Drawing.Size(247, 21)
        Me.ComboBox_vx3_delay.TabIndex = 41
        '
        'ComboBox_vx1_delay
        '
        Me.ComboBox_vx1_delay.FormattingEnabled = True
        Me.ComboBox_vx1_delay.Location = New System.Drawing.Point(329, 24)
        Me.ComboBox_vx1_delay.Name = "ComboBox_vx1_delay"
        Me.ComboBox_vx1_delay.Size = New System.Drawing.Size(247, 21)
        Me.ComboBox_vx1_delay.TabIndex = 40
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 246)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Выход-3"
        '
        'ComboBox_out3
        '
        Me.ComboBox_out3.FormattingEnabled = True
        Me.ComboBox_out3.Location = New System.Drawing.Point(55, 243)
        Me.ComboBox_out3.Name = "ComboBox_out3"
        Me.ComboBox_out3.Size = New System.Drawing.Size(268, 21)
        Me.ComboBox_out3.TabIndex = 38
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 219)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Выход-2"
        '
        'ComboBox_out2
        '
        Me.ComboBox_out2.FormattingEnabled = True
        Me.ComboBox_out2.Location = New System.Drawing.Point(55, 216)
        Me.ComboBox_out2.Name = "ComboBox_out2"
        Me.ComboBox_out2.Size = New System.Drawing.Size(268, 21)
        Me.ComboBox_out2.TabIndex = 36
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Выход-1"
        '
        'ComboBox_out1
        '
        Me.ComboBox_out1.FormattingEnabled = True
        Me.ComboBox_out1.Location = New System.Drawing.Point(55, 189)
        Me.ComboBox_out1.Name = "ComboBox_out1"
        Me.ComboBox_out1.Size = New System.Drawing.Size(268, 21)
        Me.ComboBox_out1.TabIndex = 34
        '
        'ComboBox_vx3
        '
        Me.ComboBox_vx3.FormattingEnabled = True
        Me.ComboBox_vx3.Location = New System.Drawing.Point(582, 77)
        Me.ComboBox_vx3.Name = "ComboBox_vx3"
        Me.ComboBox_vx3.Size = New System.Drawing.Size(85, 21)
        Me.ComboBox_vx3.TabIndex = 33
        '
        'CheckBox_z4_24h
        '
        Me.CheckBox_z4_24h.AutoSize = True
        Me.CheckBox_z4_24h.Checked = True
        Me.CheckBox_z4_24h.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_z4_24h.Location = New System.Drawing.Point(329, 105)
        Me.CheckBox_z4_24h.Name = "CheckBox_z4_24h"
        Me.CheckBox_z4_24h.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox_z4_24h.TabIndex = 32
        Me.CheckBox_z4_24h.Text = "ВКЛ режим ""круглосуточный"""
        Me.CheckBox_z4_24h.UseVisualStyleBackColor = True
        '
        'CheckBox_vx2_proxod
        '
        Me.CheckBox_vx2_proxod.AutoSize = True
        Me.CheckBox_vx2_proxod.Location = New System.Drawing.Point(329, 52)
        Me.CheckBox_vx2_proxod.Name = "CheckBox_vx2_proxod"
        Me.CheckBox_vx2_proxod.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox_vx2_proxod.TabIndex = 29
        Me.CheckBox_vx2_proxod.Text = "ВКЛ режим ""проходной"""
        Me.CheckBox_vx2_proxod.UseVisualStyleBackColor = True
        '
        'TextBox_i4_ok
        '
        Me.TextBox_i4_ok.Location = New System.Drawing.Point(192, 103)
        Me.TextBox_i4_ok.Name = "TextBox_i4_ok"
        Me.TextBox_i4_ok.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i4_ok.TabIndex = 22
        '
        'TextBox_oxrana_on
        '
        Me.TextBox_oxrana_on.Location = New System.Drawing.Point(192, 155)
        Me.TextBox_oxrana_on.Name = "TextBox_oxrana_on"
        Me.TextBox_oxrana_on.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_oxrana_on.TabIndex = 21
        '
        'TextBox_i2_ok
        '
        Me.TextBox_i2_ok.Location = New System.Drawing.Point(192, 50)
        Me.TextBox_i2_ok.Name = "TextBox_i2_ok"
        Me.TextBox_i2_ok.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i2_ok.TabIndex = 20
        '
        'TextBox_i4_no
        '
        Me.TextBox_i4_no.Location = New System.Drawing.Point(55, 103)
        Me.TextBox_i4_no.Name = "TextBox_i4_no"
        Me.TextBox_i4_no.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i4_no.TabIndex = 19
        '
        'TextBox_oxrana_of
        '
        Me.TextBox_oxrana_of.Location = New System.Drawing.Point(55, 155)
        Me.TextBox_oxrana_of.Name = "TextBox_oxrana_of"
        Me.TextBox_oxrana_of.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_oxrana_of.TabIndex = 18
        '
        'TextBox_i2_no
        '
        Me.TextBox_i2_no.Location = New System.Drawing.Point(55, 50)
        Me.TextBox_i2_no.Name = "TextBox_i2_no"
        Me.TextBox_i2_no.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i2_no.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Вход-4"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(189, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(193, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Текст sms при восстановлении"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(26, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Текст sms при нарушении"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Вход-3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Вход-2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Вход-1"
        '
        'TextBox_i1_ok
        '
        Me.TextBox_i1_ok.Location = New System.Drawing.Point(192, 24)
        Me.TextBox_i1_ok.Name = "TextBox_i1_ok"
        Me.TextBox_i1_ok.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i1_ok.TabIndex = 1
        '
        'TextBox_i1_no
        '
        Me.TextBox_i1_no.Location = New System.Drawing.Point(55, 24)
        Me.TextBox_i1_no.Name = "TextBox_i1_no"
        Me.TextBox_i1_no.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_i1_no.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.CheckBox_gprs)
        Me.TabPage5.Controls.Add(Me.TextBox_period)
        Me.TabPage5.Controls.Add(Me.TextBox_port)
        Me.TabPage5.Controls.Add(Me.TextBox_ip)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.TextBox_apn)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(673, 287)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "GPRS"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox_gprs
        '
        Me.CheckBox_gprs.AutoSize = True
        Me.CheckBox_gprs.Location = New System.Drawing.Point(116, 9)
        Me.CheckBox_gprs.Name = "CheckBox_gprs"
        Me.CheckBox_gprs.Size = New System.Drawing.Size(256, 17)
        Me.CheckBox_gprs.TabIndex = 28
        Me.CheckBox_gprs.Text = "ВКЛ передачу данных на сервер через GPRS"
        Me.CheckBox_gprs.UseVisualStyleBackColor = True
        '
        'TextBox_period
        '
        Me.TextBox_period.Location = New System.Drawing.Point(116, 111)
        Me.TextBox_period.Name = "TextBox_period"
        Me.TextBox_period.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_period.TabIndex = 27
        '
        'TextBox_port
        '
        Me.TextBox_port.Location = New System.Drawing.Point(116, 85)
        Me.TextBox_port.Name = "TextBox_port"
        Me.TextBox_port.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_port.TabIndex = 26
        '
        'TextBox_ip
        '
        Me.TextBox_ip.Location = New System.Drawing.Point(116, 58)
        Me.TextBox_ip.Name = "TextBox_ip"
        Me.TextBox_ip.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_ip.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Периодичность"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Порт сервера"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(19, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Адрес сервера"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(19, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "APN SIM-карты"
        '
        'TextBox_apn
        '
        Me.TextBox_apn.Location = New System.Drawing.Point(116, 32)
        Me.TextBox_apn.Name = "TextBox_apn"
        Me.TextBox_apn.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_apn.TabIndex = 20
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r7)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r8)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r6)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r5)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r4)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r3)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r2)
        Me.TabPage3.Controls.Add(Me.CheckBox_gerkon_r1)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r7)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r8)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r6)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r5)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r4)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r3)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r2)
        Me.TabPage3.Controls.Add(Me.CheckBox_test_r1)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r7)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r8)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r6)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r5)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r4)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r3)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r2)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.CheckBox_24h_r1)
        Me.TabPage3.Controls.Add(Me.TextBox_r1)
        Me.TabPage3.Controls.Add(Me.TextBox_r8)
        Me.TabPage3.Controls.Add(Me.TextBox_r7)
        Me.TabPage3.Controls.Add(Me.TextBox_r6)
        Me.TabPage3.Controls.Add(Me.TextBox_r5)
        Me.TabPage3.Controls.Add(Me.TextBox_r4)
        Me.TabPage3.Controls.Add(Me.TextBox_r3)
        Me.TabPage3.Controls.Add(Me.TextBox_r2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(673, 287)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Радиодатчики"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(465, 17)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "геркон"
        Me.Label27.Visible = False
        '
        'CheckBox_gerkon_r7
        '
        Me.CheckBox_gerkon_r7.AutoSize = True
        Me.CheckBox_gerkon_r7.Checked = True
        Me.CheckBox_gerkon_r7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r7.Location = New System.Drawing.Point(483, 192)
        Me.CheckBox_gerkon_r7.Name = "CheckBox_gerkon_r7"
        Me.CheckBox_gerkon_r7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r7.TabIndex = 87
        Me.CheckBox_gerkon_r7.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r7.Visible = False
        '
        'CheckBox_gerkon_r8
        '
        Me.CheckBox_gerkon_r8.AutoSize = True
        Me.CheckBox_gerkon_r8.Checked = True
        Me.CheckBox_gerkon_r8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r8.Location = New System.Drawing.Point(483, 220)
        Me.CheckBox_gerkon_r8.Name = "CheckBox_gerkon_r8"
        Me.CheckBox_gerkon_r8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r8.TabIndex = 86
        Me.CheckBox_gerkon_r8.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r8.Visible = False
        '
        'CheckBox_gerkon_r6
        '
        Me.CheckBox_gerkon_r6.AutoSize = True
        Me.CheckBox_gerkon_r6.Checked = True
        Me.CheckBox_gerkon_r6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r6.Location = New System.Drawing.Point(483, 165)
        Me.CheckBox_gerkon_r6.Name = "CheckBox_gerkon_r6"
        Me.CheckBox_gerkon_r6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r6.TabIndex = 85
        Me.CheckBox_gerkon_r6.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r6.Visible = False
        '
        'CheckBox_gerkon_r5
        '
        Me.CheckBox_gerkon_r5.AutoSize = True
        Me.CheckBox_gerkon_r5.Checked = True
        Me.CheckBox_gerkon_r5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r5.Location = New System.Drawing.Point(483, 140)
        Me.CheckBox_gerkon_r5.Name = "CheckBox_gerkon_r5"
        Me.CheckBox_gerkon_r5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r5.TabIndex = 84
        Me.CheckBox_gerkon_r5.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r5.Visible = False
        '
        'CheckBox_gerkon_r4
        '
        Me.CheckBox_gerkon_r4.AutoSize = True
        Me.CheckBox_gerkon_r4.Checked = True
        Me.CheckBox_gerkon_r4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r4.Location = New System.Drawing.Point(483, 114)
        Me.CheckBox_gerkon_r4.Name = "CheckBox_gerkon_r4"
        Me.CheckBox_gerkon_r4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r4.TabIndex = 83
        Me.CheckBox_gerkon_r4.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r4.Visible = False
        '
        'CheckBox_gerkon_r3
        '
        Me.CheckBox_gerkon_r3.AutoSize = True
        Me.CheckBox_gerkon_r3.Checked = True
        Me.CheckBox_gerkon_r3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r3.Location = New System.Drawing.Point(483, 88)
        Me.CheckBox_gerkon_r3.Name = "CheckBox_gerkon_r3"
        Me.CheckBox_gerkon_r3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r3.TabIndex = 82
        Me.CheckBox_gerkon_r3.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r3.Visible = False
        '
        'CheckBox_gerkon_r2
        '
        Me.CheckBox_gerkon_r2.AutoSize = True
        Me.CheckBox_gerkon_r2.Checked = True
        Me.CheckBox_gerkon_r2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r2.Location = New System.Drawing.Point(483, 62)
        Me.CheckBox_gerkon_r2.Name = "CheckBox_gerkon_r2"
        Me.CheckBox_gerkon_r2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r2.TabIndex = 81
        Me.CheckBox_gerkon_r2.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r2.Visible = False
        '
        'CheckBox_gerkon_r1
        '
        Me.CheckBox_gerkon_r1.AutoSize = True
        Me.CheckBox_gerkon_r1.Checked = True
        Me.CheckBox_gerkon_r1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_gerkon_r1.Location = New System.Drawing.Point(483, 36)
        Me.CheckBox_gerkon_r1.Name = "CheckBox_gerkon_r1"
        Me.CheckBox_gerkon_r1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_gerkon_r1.TabIndex = 80
        Me.CheckBox_gerkon_r1.UseVisualStyleBackColor = True
        Me.CheckBox_gerkon_r1.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(345, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(78, 13)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "тест-сигнал"
        '
        'CheckBox_test_r7
        '
        Me.CheckBox_test_r7.AutoSize = True
        Me.CheckBox_test_r7.Checked = True
        Me.CheckBox_test_r7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r7.Location = New System.Drawing.Point(380, 192)
        Me.CheckBox_test_r7.Name = "CheckBox_test_r7"
        Me.CheckBox_test_r7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r7.TabIndex = 78
        Me.CheckBox_test_r7.UseVisualStyleBackColor = True
        Me.CheckBox_test_r7.Visible = False
        '
        'CheckBox_test_r8
        '
        Me.CheckBox_test_r8.AutoSize = True
        Me.CheckBox_test_r8.Checked = True
        Me.CheckBox_test_r8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r8.Location = New System.Drawing.Point(380, 220)
        Me.CheckBox_test_r8.Name = "CheckBox_test_r8"
        Me.CheckBox_test_r8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r8.TabIndex = 77
        Me.CheckBox_test_r8.UseVisualStyleBackColor = True
        Me.CheckBox_test_r8.Visible = False
        '
        'CheckBox_test_r6
        '
        Me.CheckBox_test_r6.AutoSize = True
        Me.CheckBox_test_r6.Checked = True
        Me.CheckBox_test_r6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r6.Location = New System.Drawing.Point(380, 165)
        Me.CheckBox_test_r6.Name = "CheckBox_test_r6"
        Me.CheckBox_test_r6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r6.TabIndex = 76
        Me.CheckBox_test_r6.UseVisualStyleBackColor = True
        Me.CheckBox_test_r6.Visible = False
        '
        'CheckBox_test_r5
        '
        Me.CheckBox_test_r5.AutoSize = True
        Me.CheckBox_test_r5.Checked = True
        Me.CheckBox_test_r5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r5.Location = New System.Drawing.Point(380, 140)
        Me.CheckBox_test_r5.Name = "CheckBox_test_r5"
        Me.CheckBox_test_r5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r5.TabIndex = 75
        Me.CheckBox_test_r5.UseVisualStyleBackColor = True
        Me.CheckBox_test_r5.Visible = False
        '
        'CheckBox_test_r4
        '
        Me.CheckBox_test_r4.AutoSize = True
        Me.CheckBox_test_r4.Checked = True
        Me.CheckBox_test_r4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r4.Location = New System.Drawing.Point(380, 114)
        Me.CheckBox_test_r4.Name = "CheckBox_test_r4"
        Me.CheckBox_test_r4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r4.TabIndex = 74
        Me.CheckBox_test_r4.UseVisualStyleBackColor = True
        '
        'CheckBox_test_r3
        '
        Me.CheckBox_test_r3.AutoSize = True
        Me.CheckBox_test_r3.Checked = True
        Me.CheckBox_test_r3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r3.Location = New System.Drawing.Point(380, 88)
        Me.CheckBox_test_r3.Name = "CheckBox_test_r3"
        Me.CheckBox_test_r3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r3.TabIndex = 73
        Me.CheckBox_test_r3.UseVisualStyleBackColor = True
        '
        'CheckBox_test_r2
        '
        Me.CheckBox_test_r2.AutoSize = True
        Me.CheckBox_test_r2.Checked = True
        Me.CheckBox_test_r2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r2.Location = New System.Drawing.Point(380, 62)
        Me.CheckBox_test_r2.Name = "CheckBox_test_r2"
        Me.CheckBox_test_r2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r2.TabIndex = 72
        Me.CheckBox_test_r2.UseVisualStyleBackColor = True
        '
        'CheckBox_test_r1
        '
        Me.CheckBox_test_r1.AutoSize = True
        Me.CheckBox_test_r1.Checked = True
        Me.CheckBox_test_r1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_test_r1.Location = New System.Drawing.Point(380, 36)
        Me.CheckBox_test_r1.Name = "CheckBox_test_r1"
        Me.CheckBox_test_r1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_test_r1.TabIndex = 71
        Me.CheckBox_test_r1.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(221, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 13)
        Me.Label29.TabIndex = 70
        Me.Label29.Text = "круглосуточный"
        Me.Label29.Visible = False
        '
        'CheckBox_24h_r7
        '
        Me.CheckBox_24h_r7.AutoSize = True
        Me.CheckBox_24h_r7.Checked = True
        Me.CheckBox_24h_r7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r7.Location = New System.Drawing.Point(267, 192)
        Me.CheckBox_24h_r7.Name = "CheckBox_24h_r7"
        Me.CheckBox_24h_r7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r7.TabIndex = 69
        Me.CheckBox_24h_r7.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r7.Visible = False
        '
        'CheckBox_24h_r8
        '
        Me.CheckBox_24h_r8.AutoSize = True
        Me.CheckBox_24h_r8.Checked = True
        Me.CheckBox_24h_r8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r8.Location = New System.Drawing.Point(267, 220)
        Me.CheckBox_24h_r8.Name = "CheckBox_24h_r8"
        Me.CheckBox_24h_r8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r8.TabIndex = 68
        Me.CheckBox_24h_r8.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r8.Visible = False
        '
        'CheckBox_24h_r6
        '
        Me.CheckBox_24h_r6.AutoSize = True
        Me.CheckBox_24h_r6.Checked = True
        Me.CheckBox_24h_r6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r6.Location = New System.Drawing.Point(267, 165)
        Me.CheckBox_24h_r6.Name = "CheckBox_24h_r6"
        Me.CheckBox_24h_r6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r6.TabIndex = 67
        Me.CheckBox_24h_r6.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r6.Visible = False
        '
        'CheckBox_24h_r5
        '
        Me.CheckBox_24h_r5.AutoSize = True
        Me.CheckBox_24h_r5.Checked = True
        Me.CheckBox_24h_r5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r5.Location = New System.Drawing.Point(267, 140)
        Me.CheckBox_24h_r5.Name = "CheckBox_24h_r5"
        Me.CheckBox_24h_r5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r5.TabIndex = 66
        Me.CheckBox_24h_r5.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r5.Visible = False
        '
        'CheckBox_24h_r4
        '
        Me.CheckBox_24h_r4.AutoSize = True
        Me.CheckBox_24h_r4.Checked = True
        Me.CheckBox_24h_r4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r4.Location = New System.Drawing.Point(267, 114)
        Me.CheckBox_24h_r4.Name = "CheckBox_24h_r4"
        Me.CheckBox_24h_r4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r4.TabIndex = 65
        Me.CheckBox_24h_r4.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r4.Visible = False
        '
        'CheckBox_24h_r3
        '
        Me.CheckBox_24h_r3.AutoSize = True
        Me.CheckBox_24h_r3.Checked = True
        Me.CheckBox_24h_r3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r3.Location = New System.Drawing.Point(267, 88)
        Me.CheckBox_24h_r3.Name = "CheckBox_24h_r3"
        Me.CheckBox_24h_r3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r3.TabIndex = 64
        Me.CheckBox_24h_r3.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r3.Visible = False
        '
        'CheckBox_24h_r2
        '
        Me.CheckBox_24h_r2.AutoSize = True
        Me.CheckBox_24h_r2.Checked = True
        Me.CheckBox_24h_r2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r2.Location = New System.Drawing.Point(267, 62)
        Me.CheckBox_24h_r2.Name = "CheckBox_24h_r2"
        Me.CheckBox_24h_r2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r2.TabIndex = 63
        Me.CheckBox_24h_r2.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r2.Visible = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(98, 1)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 29)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "название радиозоны в sms"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(23, 220)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 13)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Радиозона-8"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(23, 192)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(71, 13)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "Радиозона-7"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(23, 166)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 13)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "Радиозона-6"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(23, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 13)
        Me.Label34.TabIndex = 58
        Me.Label34.Text = "Радиозона-5"
        Me.Label34.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(23, 114)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 13)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = "Радиозона-4"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(23, 62)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 13)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "Радиозона-2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 88)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 13)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Радиозона-3"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(23, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 13)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "Радиозона-1"
        '
        'CheckBox_24h_r1
        '
        Me.CheckBox_24h_r1.AutoSize = True
        Me.CheckBox_24h_r1.Checked = True
        Me.CheckBox_24h_r1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_24h_r1.Location = New System.Drawing.Point(267, 36)
        Me.CheckBox_24h_r1.Name = "CheckBox_24h_r1"
        Me.CheckBox_24h_r1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_24h_r1.TabIndex = 53
        Me.CheckBox_24h_r1.UseVisualStyleBackColor = True
        Me.CheckBox_24h_r1.Visible = False
        '
        'TextBox_r1
        '
        Me.TextBox_r1.Location = New System.Drawing.Point(101, 33)
        Me.TextBox_r1.Name = "TextBox_r1"
        Me.TextBox_r1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r1.TabIndex = 52
        '
        'TextBox_r8
        '
        Me.TextBox_r8.Location = New System.Drawing.Point(101, 217)
        Me.TextBox_r8.Name = "TextBox_r8"
        Me.TextBox_r8.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r8.TabIndex = 51
        Me.TextBox_r8.Visible = False
        '
        'TextBox_r7
        '
        Me.TextBox_r7.Location = New System.Drawing.Point(101, 189)
        Me.TextBox_r7.Name = "TextBox_r7"
        Me.TextBox_r7.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r7.TabIndex = 50
        Me.TextBox_r7.Visible = False
        '
        'TextBox_r6
        '
        Me.TextBox_r6.Location = New System.Drawing.Point(101, 163)
        Me.TextBox_r6.Name = "TextBox_r6"
        Me.TextBox_r6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r6.TabIndex = 49
        Me.TextBox_r6.Visible = False
        '
        'TextBox_r5
        '
        Me.TextBox_r5.Location = New System.Drawing.Point(101, 137)
        Me.TextBox_r5.Name = "TextBox_r5"
        Me.TextBox_r5.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r5.TabIndex = 48
        Me.TextBox_r5.Visible = False
        '
        'TextBox_r4
        '
        Me.TextBox_r4.Location = New System.Drawing.Point(101, 111)
        Me.TextBox_r4.Name = "TextBox_r4"
        Me.TextBox_r4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r4.TabIndex = 47
        '
        'TextBox_r3
        '
        Me.TextBox_r3.Location = New System.Drawing.Point(101, 85)
        Me.TextBox_r3.Name = "TextBox_r3"
        Me.TextBox_r3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r3.TabIndex = 46
        '
        'TextBox_r2
        '
        Me.TextBox_r2.Location = New System.Drawing.Point(101, 59)
        Me.TextBox_r2.Name = "TextBox_r2"
        Me.TextBox_r2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_r2.TabIndex = 45
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox_Tn_Radio5)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.TextBox_Tn)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.TextBox_adres_1820_1)
        Me.TabPage4.Controls.Add(Me.TextBox_adres_1820_5)
        Me.TabPage4.Controls.Add(Me.TextBox_adres_1820_4)
        Me.TabPage4.Controls.Add(Me.TextBox_adres_1820_3)
        Me.TabPage4.Controls.Add(Me.TextBox_adres_1820_2)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1820_5)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1820_5)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1820_4)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1820_4)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1820_3)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1820_3)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1820_2)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1820_2)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1820_1)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1820_1)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmax_1821)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.TextBox_1820_1)
        Me.TabPage4.Controls.Add(Me.TextBox_Tmin_1821)
        Me.TabPage4.Controls.Add(Me.TextBox_1820_5)
        Me.TabPage4.Controls.Add(Me.TextBox_1820_4)
        Me.TabPage4.Controls.Add(Me.TextBox_1820_3)
        Me.TabPage4.Controls.Add(Me.TextBox_1820_2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(673, 287)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Термодатчики"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox_Tn_Radio5
        '
        Me.TextBox_Tn_Radio5.Location = New System.Drawing.Point(589, 184)
        Me.TextBox_Tn_Radio5.Name = "TextBox_Tn_Radio5"
        Me.TextBox_Tn_Radio5.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tn_Radio5.TabIndex = 91
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.Location = New System.Drawing.Point(598, 38)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(22, 13)
        Me.Label49.TabIndex = 90
        Me.Label49.Text = "Tn"
        '
        'TextBox_Tn
        '
        Me.TextBox_Tn.Location = New System.Drawing.Point(589, 54)
        Me.TextBox_Tn.Name = "TextBox_Tn"
        Me.TextBox_Tn.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tn.TabIndex = 89
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(468, 38)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(94, 13)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "Адрес датчика"
        '
        'TextBox_adres_1820_1
        '
        Me.TextBox_adres_1820_1.Location = New System.Drawing.Point(460, 80)
        Me.TextBox_adres_1820_1.Name = "TextBox_adres_1820_1"
        Me.TextBox_adres_1820_1.Size = New System.Drawing.Size(111, 20)
        Me.TextBox_adres_1820_1.TabIndex = 87
        '
        'TextBox_adres_1820_5
        '
        Me.TextBox_adres_1820_5.Location = New System.Drawing.Point(460, 184)
        Me.TextBox_adres_1820_5.Name = "TextBox_adres_1820_5"
        Me.TextBox_adres_1820_5.Size = New System.Drawing.Size(111, 20)
        Me.TextBox_adres_1820_5.TabIndex = 86
        '
        'TextBox_adres_1820_4
        '
        Me.TextBox_adres_1820_4.Location = New System.Drawing.Point(460, 158)
        Me.TextBox_adres_1820_4.Name = "TextBox_adres_1820_4"
        Me.TextBox_adres_1820_4.Size = New System.Drawing.Size(111, 20)
        Me.TextBox_adres_1820_4.TabIndex = 85
        '
        'TextBox_adres_1820_3
        '
        Me.TextBox_adres_1820_3.Location = New System.Drawing.Point(460, 132)
        Me.TextBox_adres_1820_3.Name = "TextBox_adres_1820_3"
        Me.TextBox_adres_1820_3.Size = New System.Drawing.Size(111, 20)
        Me.TextBox_adres_1820_3.TabIndex = 84
        '
        'TextBox_adres_1820_2
        '
        Me.TextBox_adres_1820_2.Location = New System.Drawing.Point(460, 106)
        Me.TextBox_adres_1820_2.Name = "TextBox_adres_1820_2"
        Me.TextBox_adres_1820_2.Size = New System.Drawing.Size(111, 20)
        Me.TextBox_adres_1820_2.TabIndex = 83
        '
        'TextBox_Tmax_1820_5
        '
        Me.TextBox_Tmax_1820_5.Location = New System.Drawing.Point(389, 184)
        Me.TextBox_Tmax_1820_5.Name = "TextBox_Tmax_1820_5"
        Me.TextBox_Tmax_1820_5.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1820_5.TabIndex = 82
        '
        'TextBox_Tmin_1820_5
        '
        Me.TextBox_Tmin_1820_5.Location = New System.Drawing.Point(318, 184)
        Me.TextBox_Tmin_1820_5.Name = "TextBox_Tmin_1820_5"
        Me.TextBox_Tmin_1820_5.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1820_5.TabIndex = 81
        '
        'TextBox_Tmax_1820_4
        '
        Me.TextBox_Tmax_1820_4.Location = New System.Drawing.Point(389, 158)
        Me.TextBox_Tmax_1820_4.Name = "TextBox_Tmax_1820_4"
        Me.TextBox_Tmax_1820_4.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1820_4.TabIndex = 80
        '
        'TextBox_Tmin_1820_4
        '
        Me.TextBox_Tmin_1820_4.Location = New System.Drawing.Point(318, 158)
        Me.TextBox_Tmin_1820_4.Name = "TextBox_Tmin_1820_4"
        Me.TextBox_Tmin_1820_4.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1820_4.TabIndex = 79
        '
        'TextBox_Tmax_1820_3
        '
        Me.TextBox_Tmax_1820_3.Location = New System.Drawing.Point(389, 132)
        Me.TextBox_Tmax_1820_3.Name = "TextBox_Tmax_1820_3"
        Me.TextBox_Tmax_1820_3.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1820_3.TabIndex = 78
        '
        'TextBox_Tmin_1820_3
        '
        Me.TextBox_Tmin_1820_3.Location = New System.Drawing.Point(318, 132)
        Me.TextBox_Tmin_1820_3.Name = "TextBox_Tmin_1820_3"
        Me.TextBox_Tmin_1820_3.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1820_3.TabIndex = 77
        '
        'TextBox_Tmax_1820_2
        '
        Me.TextBox_Tmax_1820_2.Location = New System.Drawing.Point(389, 106)
        Me.TextBox_Tmax_1820_2.Name = "TextBox_Tmax_1820_2"
        Me.TextBox_Tmax_1820_2.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1820_2.TabIndex = 76
        '
        'TextBox_Tmin_1820_2
        '
        Me.TextBox_Tmin_1820_2.Location = New System.Drawing.Point(318, 106)
        Me.TextBox_Tmin_1820_2.Name = "TextBox_Tmin_1820_2"
        Me.TextBox_Tmin_1820_2.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1820_2.TabIndex = 75
        '
        'TextBox_Tmax_1820_1
        '
        Me.TextBox_Tmax_1820_1.Location = New System.Drawing.Point(389, 80)
        Me.TextBox_Tmax_1820_1.Name = "TextBox_Tmax_1820_1"
        Me.TextBox_Tmax_1820_1.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1820_1.TabIndex = 74
        '
        'TextBox_Tmin_1820_1
        '
        Me.TextBox_Tmin_1820_1.Location = New System.Drawing.Point(318, 80)
        Me.TextBox_Tmin_1820_1.Name = "TextBox_Tmin_1820_1"
        Me.TextBox_Tmin_1820_1.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1820_1.TabIndex = 73
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(371, 38)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 13)
        Me.Label47.TabIndex = 72
        Me.Label47.Text = "Тмаксимум"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(301, 38)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(69, 13)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Тминимум"
        '
        'TextBox_Tmax_1821
        '
        Me.TextBox_Tmax_1821.Location = New System.Drawing.Point(389, 54)
        Me.TextBox_Tmax_1821.Name = "TextBox_Tmax_1821"
        Me.TextBox_Tmax_1821.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmax_1821.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(170, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(133, 29)
        Me.Label39.TabIndex = 31
        Me.Label39.Text = "название термодатчика в sms"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 13)
        Me.Label40.TabIndex = 30
        Me.Label40.Text = "Безадресный датчик DS1821"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(18, 187)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(146, 13)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Адресный датчик DS1820-5"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(18, 161)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(146, 13)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Адресный датчик DS1820-4"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(18, 109)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(146, 13)
        Me.Label43.TabIndex = 27
        Me.Label43.Text = "Адресный датчик DS1820-2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(18, 135)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(146, 13)
        Me.Label44.TabIndex = 26
        Me.Label44.Text = "Адресный датчик DS1820-3"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(18, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(146, 13)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "Адресный датчик DS1820-1"
        '
        'TextBox_1820_1
        '
        Me.TextBox_1820_1.Location = New System.Drawing.Point(183, 80)
        Me.TextBox_1820_1.Name = "TextBox_1820_1"
        Me.TextBox_1820_1.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_1820_1.TabIndex = 24
        '
        'TextBox_Tmin_1821
        '
        Me.TextBox_Tmin_1821.Location = New System.Drawing.Point(318, 54)
        Me.TextBox_Tmin_1821.Name = "TextBox_Tmin_1821"
        Me.TextBox_Tmin_1821.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Tmin_1821.TabIndex = 23
        '
        'TextBox_1820_5
        '
        Me.TextBox_1820_5.Location = New System.Drawing.Point(183, 184)
        Me.TextBox_1820_5.Name = "TextBox_1820_5"
        Me.TextBox_1820_5.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_1820_5.TabIndex = 22
        '
        'TextBox_1820_4
        '
        Me.TextBox_1820_4.Location = New System.Drawing.Point(183, 158)
        Me.TextBox_1820_4.Name = "TextBox_1820_4"
        Me.TextBox_1820_4.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_1820_4.TabIndex = 21
        '
        'TextBox_1820_3
        '
        Me.TextBox_1820_3.Location = New System.Drawing.Point(183, 132)
        Me.TextBox_1820_3.Name = "TextBox_1820_3"
        Me.TextBox_1820_3.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_1820_3.TabIndex = 20
        '
        'TextBox_1820_2
        '
        Me.TextBox_1820_2.Location = New System.Drawing.Point(183, 106)
        Me.TextBox_1820_2.Name = "TextBox_1820_2"
        Me.TextBox_1820_2.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_1820_2.TabIndex = 19
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.WebBrowser1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(673, 287)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Сервер"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(667, 281)
        Me.WebBrowser1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "имя файла"
        '
        'Button_default
        '
        Me.Button_default.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_default.Location = New System.Drawing.Point(464, 2)
        Me.Button_default.Name = "Button_default"
        Me.Button_default.Size = New System.Drawing.Size(133, 38)
        Me.Button_default.TabIndex = 10
        Me.Button_default.Text = "Настройки по умолчанию"
        Me.Button_default.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 12000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.StripAmpersands = True
        '
        'Button_help
        '
        Me.Button_help.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_help.Location = New System.Drawing.Point(464, 36)
        Me.Button_help.Name = "Button_help"
        Me.Button_help.Size = New System.Drawing.Size(222, 38)
        Me.Button_help.TabIndex = 11
        Me.Button_help.Text = "Инструкция удаленного конфигурирования"
        Me.Button_help.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 373)
        Me.Controls.Add(Me.Button_help)
        Me.Controls.Add(Me.Button_default)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label_imei)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Text_file_name)
        Me.Controls.Add(Me.Button_exit)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_open)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Конфигуратор для oko-u с заводской прошивкой 3.4 от 30.04.2014"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
