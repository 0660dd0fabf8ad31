' Declares part of the main Windows Forms window: controls for temperature limits, mains and
' battery thresholds, outputs, two rows of eight checkboxes, a help button and an embedded
' browser, plus a public byte buffer and string. The constants are byte offsets, field lengths and
' 0–255 threshold values for a fixed byte layout. Many are packed back to back, so one field's
' offset plus its length equals the next offset. Because they are compile-time constants, changing
' one moves where that setting sits in the layout.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are declared WithEvents so event handlers can attach to them with Handles clauses,
    ''' and Friend so other code in the project can reach them. The form designer creates and places
    ''' them.
    ''' </summary>
    Friend WithEvents TextBox_Tmin_1820_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tmax_1820_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tmin_1820_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tn As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_220_on As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_220_off As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pulse As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox_tx_code As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pin As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_oxrana As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_output3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_output1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_output2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_acum_low As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox_akum_porog As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_220_porog As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_out2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_out1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_out3 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox_i3_ok As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_i3_no As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tn_Radio5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This tab page holds the embedded WebBrowser control.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' The eight oxrana checkboxes, and the eight 220V checkboxes below them, are numbered 1 to 8,
    ''' which matches the eight Dial_pointer slots.
    ''' </summary>
    Friend WithEvents CheckBox_oxrana7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_oxrana1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_220V7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_220V1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Button_help As System.Windows.Forms.Button

    ''' <summary>
    ''' Has no size here and stays Nothing until something assigns an array, so code that indexes it
    ''' must run after that assignment.
    ''' </summary>
    Public file_byte() As Byte
    Public SEND_EEPROM As String
    ''' <summary>
    ''' As a Const, the value is fixed at compile time and cannot be changed at run time.
    ''' </summary>
    Private Const Version As String = "3.4"

#Region "Address flash pointer"
    ''' <summary>
    ''' Single-byte settings sit at consecutive offsets from 0 to &amp;H21. Each field is one byte
    ''' wide because the next field starts one byte later.
    ''' </summary>
    Private Const Mode_flags_pointer As Integer = &H0      '0 
    Private Const sms_send_flags_pointer As Integer = &H1  '1
    Private Const ring_flags_pointer As Integer = &H2      '2
    Private Const owners_call_answer_pointer As Integer = &H3 '3
    Private Const Len_Oxrana_delay_pointer As Integer = &H4   '4
    Private Const Len_alarm_delay_pointer As Integer = &H5    '5
    Private Const Lev_12v_pointer As Integer = &H6            '6
    Private Const Len_beep_pointer As Integer = &H7           '7
    Private Const balance_pointer As Integer = &H8           '8
    Private Const Lev_low_batt_pointer As Integer = &H9      '9
    Private Const DS_Tmin_pointer As Integer = &HA           '10
    Private Const DS_Tmax_pointer As Integer = &HB           '11
    Private Const DS_Tfiltr_pointer As Integer = &HC         '12
    Private Const DS_Ts_pointer As Integer = &HD             '13
    Private Const wake_up_pointer As Integer = &HE           '14
    ''' <summary>
    ''' Both GPRS counters follow the same one-byte sequence even though they lack the _pointer
    ''' suffix.
    ''' </summary>
    Private Const counter_GPRS_period_st As Integer = &HF           '15
    Private Const counter_GPRS_period As Integer = &H10           '16
    ''' <summary>
    ''' The pulse offsets run in reverse order: D5 is at &amp;H11 and D1 is at &amp;H15.
    ''' </summary>
    Private Const pointer_PULSE_D5 As Integer = &H11             '17
    Private Const pointer_PULSE_D4 As Integer = &H12             '18
    Private Const pointer_PULSE_D3 As Integer = &H13             '19
    Private Const pointer_PULSE_D2 As Integer = &H14             '20
    Private Const pointer_PULSE_D1 As Integer = &H15             '21
    Private Const pointer_code_rf As Integer = &H16             '22
    Private Const Mode2_flags_pointer As Integer = &H17          '23
    Private Const radio_h_send_flags_pointer As Integer = &H18   '24
    Private Const radio_t_send_flags_pointer As Integer = &H19   '25
    Private Const radio_g_send_flags_pointer As Integer = &H1A   '26
    Private Const out1_pulse_pointer As Integer = &H1B           '27
    Private Const out2_pulse_pointer As Integer = &H1C           '28
    Private Const out3_pulse_pointer As Integer = &H1D           '29
    Private Const DS_Tnagrev_pointer As Integer = &H1E           '30
    Private Const Radio5_Tnagrev_pointer As Integer = &H1F       '31

    ''' <summary>
    ''' After &amp;H21 the offsets skip &amp;H22 and &amp;H23 and go on to &amp;H24.
    ''' </summary>
    Private Const sms_220_to_owner_pointer As Integer = &H20        '32
    Private Const sms_oxrana_to_owner_pointer As Integer = &H21     '33

    '----------------------------------------------------------------------
    Private Const Charge_pointer As Integer = &H24 ' 1 бит конфиг АКБ 0 - кислотный, 1 - литиевий

    ''' <summary>
    ''' Phone slots are &amp;H13 (19) bytes apart. Slot 8 starts at &amp;HBE and would end at
    ''' &amp;HD1.
    ''' </summary>
    Private Const Dial_pointer1 As Integer = &H39
    Private Const Dial_pointer2 As Integer = &H4C
    Private Const Dial_pointer3 As Integer = &H5F
    Private Const Dial_pointer4 As Integer = &H72
    Private Const Dial_pointer5 As Integer = &H85
    Private Const Dial_pointer6 As Integer = &H98
    Private Const Dial_pointer7 As Integer = &HAB
    Private Const Dial_pointer8 As Integer = &HBE

    ''' <summary>
    ''' A phone number may use up to 14 of the 19 bytes in each Dial_pointer slot.
    ''' </summary>
    Private Const max_len_phone As Integer = 14

    ''' <summary>
    ''' Four bytes separate the PIN offset (249) from the version offset (253).
    ''' </summary>
    Private Const PIN_pointer As Integer = &HF9             '249 
    Private Const Ver_pointer As Integer = &HFD             '253


    ''' <summary>
    ''' This group counts from zero again in 8-byte steps. The fifth slot starts at &amp;H20 and
    ''' ends at &amp;H27, just before t1_Tmin_pointer.
    ''' </summary>
    Private Const datchik1_pointer As Integer = &H0        '0 
    Private Const datchik2_pointer As Integer = &H8        '8 
    Private Const datchik3_pointer As Integer = &H10        '16-H10
    Private Const datchik4_pointer As Integer = &H18        '24-H18
    Private Const datchik5_pointer As Integer = &H20        '32 - H20

    ''' <summary>
    ''' Each of the five sensors gets one Tmin byte followed by one Tmax byte, from &amp;H28 to
    ''' &amp;H31.
    ''' </summary>
    Private Const t1_Tmin_pointer As Integer = &H28           '40
    Private Const t1_Tmax_pointer As Integer = &H29           '41
    Private Const t2_Tmin_pointer As Integer = &H2A           '42
    Private Const t2_Tmax_pointer As Integer = &H2B           '43
    Private Const t3_Tmin_pointer As Integer = &H2C           '44
    Private Const t3_Tmax_pointer As Integer = &H2D           '45
    Private Const t4_Tmin_pointer As Integer = &H2E           '46
    Private Const t4_Tmax_pointer As Integer = &H2F           '47
    Private Const t5_Tmin_pointer As Integer = &H30           '48
    Private Const t5_Tmax_pointer As Integer = &H31           '49

    ''' <summary>
    ''' The string fields are packed back to back. APN at 192 plus 29 reaches 221 (sw_pointer). IP
    ''' at 224 plus 25 reaches 249 (port_pointer). Port at 249 plus 7 reaches 256, the end of a
    ''' 256-byte range.
    ''' </summary>
    Private Const APN_sim_pointer As Integer = &HC0           '192
    Private Const APN_sim_pointer_len As Integer = &H1D      '29
    Private Const sw_pointer As Integer = &HDD           '221
    Private Const IP_pointer As Integer = &HE0           '224
    Private Const IP_pointer_len As Integer = &H19            '25
    Private Const port_pointer As Integer = &HF9           '249
    Private Const port_pointer_len As Integer = &H7           '7
    ''' <summary>
    ''' A 20-byte text length, separate from the 11-byte len_ds_t used for the text slots below.
    ''' </summary>
    Private Const len_text As Integer = &H14 '20


    'пороги для АЦП (не цифрового порога ,а численного от 0 до 255)
    Private Const power_220_on As Integer = &HA0          '160
    ''' <summary>
    ''' Every threshold lies between 0 and 255, so each fits in one byte. The 220 on level (160) is
    ''' below the off level (180).
    ''' </summary>
    Private Const power_220_of As Integer = &HB4          '180
    Private Const accum_low As Integer = &HC8           '200
    Private Const postanovka_oxrana As Integer = &H28           '40
    Private Const sniatie_oxrana As Integer = &H78           '120
    ''' <summary>
    ''' Each input has a norma and an obriv level. For inputs 1, 2 and 4, norma is higher than
    ''' obriv, for example 80 against 0. For input 3 the order is reversed: 220 against 240.
    ''' </summary>
    Private Const vxod1_norma As Integer = &H50           '80
    Private Const vxod1_obriv As Integer = &H0            '0
    Private Const vxod2_norma As Integer = &H64           '100
    Private Const vxod2_obriv As Integer = &H14           '20
    Private Const vxod4_norma As Integer = &H8C           '140
    Private Const vxod4_obriv As Integer = &H3C           '60
    Private Const vxod3_norma As Integer = &HDC           '220
    Private Const vxod3_obriv As Integer = &HF0           '240

    ''' <summary>
    ''' The text slots step by len_ds_t (11). There are 16 slots: d1–d5, r1–r8 and out1–out3.
    ''' Together they cover 16 × 11 = 176 bytes, so the last slot starts at 165 and ends at 175.
    ''' </summary>
    Private Const len_ds_t As Integer = &HB              '11
    Private Const d1_text_pointer As Integer = &H0       '0
    Private Const d2_text_pointer As Integer = &HB       '11
    Private Const d3_text_pointer As Integer = &H16      '22
    Private Const d4_text_pointer As Integer = &H21      '33
    Private Const d5_text_pointer As Integer = &H2C      '44
    Private Const r1_text_pointer As Integer = &H37      '55
    Private Const r2_text_pointer As Integer = &H42      '66
    Private Const r3_text_pointer As Integer = &H4D      '77
    Private Const r4_text_pointer As Integer = &H58      '88
    Private Const r5_text_pointer As Integer = &H63      '99
    Private Const r6_text_pointer As Integer = &H6E      '110
    Private Const r7_text_pointer As Integer = &H79      '121
    Private Const r8_text_pointer As Integer = &H84      '132
    ''' <summary>
    ''' The three output texts follow directly after r8_text_pointer, still 11 bytes apart.
    ''' </summary>
    Private Const text_out1_pointer As Integer = &H8F    '143
    Private Const text_out2_pointer As Integer = &H9A    '154
    Private Const text_out3_pointer As Integer = &HA5    '165

#End Region

End Class
