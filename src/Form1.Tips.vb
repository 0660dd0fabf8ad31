' Attaches Russian-language help text to the configuration form's controls, all through the one
' ToolTip1 component, from a single method, set_tips. Each SetToolTip call maps one control to one
' string, and the method keeps no state of its own beyond what it writes into ToolTip1. The texts
' describe the device settings the form edits: temperature sensors, GPRS reporting, SMS message
' texts, supply-voltage thresholds, inputs and outputs, radio sensors, user phone numbers,
' per-user notification switches and the settings-file buttons. ToolTip1 and every control named
' here must already exist when set_tips runs.
Imports System
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Подсказки"

    ''' <summary>
    ''' Runs straight through with no branches or loops, one SetToolTip per control. Running it
    ''' twice does no harm, because SetToolTip replaces the text already registered for a control
    ''' rather than adding a second entry, so each control shows only its latest string. If ToolTip1
    ''' is still Nothing, the first call throws a NullReferenceException, so this belongs after the
    ''' designer code has created the form's components.
    ''' </summary>
    Private Sub set_tips()
        'Загоняем подсказки в контролы
        'Программирование датчиков
        ToolTip1.SetToolTip(TextBox_1820_1, "Введите имя термодатчика DS1820 номер 1 (до 10 латинских символов)")
        ' Sensors 2 to 5 repeat the pattern used for sensor 1. The 10-character Latin limit is
        ' only stated to the user here; this method does not check it, so any length cap has to
        ' come from the TextBox itself or from the code that reads the value.
        ToolTip1.SetToolTip(TextBox_1820_2, "Введите имя термодатчика DS1820 номер 2 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_1820_3, "Введите имя термодатчика DS1820 номер 3 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_1820_4, "Введите имя термодатчика DS1820 номер 4 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_1820_5, "Введите имя термодатчика DS1820 номер 5 (до 10 латинских символов)")
        'подсказки для адресов термодатчиков
        ToolTip1.SetToolTip(TextBox_adres_1820_1, "Адрес датчика DS1820 номер 1 (8 байт в шестнадцатеричном формате)")
        ' The tooltip asks for the sensor's 8-byte address in hexadecimal. Written as hex, eight
        ' bytes take 16 digits, plus any separators the user types. As with the names, this only
        ' describes the expected form, and nothing here parses the value.
        ToolTip1.SetToolTip(TextBox_adres_1820_2, "Адрес датчика DS1820 номер 2 (8 байт в шестнадцатеричном формате)")
        ToolTip1.SetToolTip(TextBox_adres_1820_3, "Адрес датчика DS1820 номер 3 (8 байт в шестнадцатеричном формате)")
        ToolTip1.SetToolTip(TextBox_adres_1820_4, "Адрес датчика DS1820 номер 4 (8 байт в шестнадцатеричном формате)")
        ToolTip1.SetToolTip(TextBox_adres_1820_5, "Адрес датчика DS1820 номер 5 (8 байт в шестнадцатеричном формате)")

        ' Upper thresholds: one box for the single DS1821 and five for the DS1820 sensors. Each
        ' text gives the same -55 to 125 °C range and says that crossing the value triggers an SMS
        ' alert.
        ToolTip1.SetToolTip(TextBox_Tmax_1821, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1821, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmax_1820_1, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1820 номер 1, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmax_1820_2, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1820 номер 2, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmax_1820_3, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1820 номер 3, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmax_1820_4, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1820 номер 4, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmax_1820_5, "Пороговое значение температуры Тmax в градусах Цельсия для датчика DS1820 номер 5, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")

        ' Lower thresholds mirror the Tmax group above, control for control, with the same range
        ' and wording apart from the Tmin label.
        ToolTip1.SetToolTip(TextBox_Tmin_1821, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1821, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmin_1820_1, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1820 номер 1, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmin_1820_2, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1820 номер 2, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmin_1820_3, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1820 номер 3, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmin_1820_4, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1820 номер 4, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ToolTip1.SetToolTip(TextBox_Tmin_1820_5, "Пороговое значение температуры Тmin в градусах Цельсия для датчика DS1820 номер 5, при переходе которой происходит sms-оповещение. Диапазон значений -55 … 125")
        ' The -99 off value lies below the -55 lower bound, so it can never collide with a real
        ' setpoint. The text describes asymmetric switching: output 3 turns on as soon as the
        ' DS1821 reading drops below Tn, but turns off only after the reading has stayed above Tn
        ' for 3 minutes or more.
        ToolTip1.SetToolTip(TextBox_Tn, "вкл/выкл режим термостабилизации для выхода-3 и установить температуру стабилизации Tn. Если температура внешнего датчика DS1821 становится ниже данного значения, то выход-3 включается, если температура становится выше данного значения (на протяжении 3 минут и более), то выход-3 выключается. Диапазон значений -55 … 125. Значение -99  - это выключить режим")
        ' Same thermostat scheme as for output 3, but it drives radio socket 5 from DS1820 sensor
        ' 5, and the text notes that an optional transmitter is needed. -99 again switches the
        ' mode off.
        ToolTip1.SetToolTip(TextBox_Tn_Radio5, "вкл/выкл режим термостабилизации для радиорозетки №5 (нужен опциональный передатчик) и установить температуру стабилизации Tn. Если температура внешнего датчика DS1820 №5 становится ниже данного значения, то радиорозетка №5 включается, если температура становится выше данного значения (на протяжении 3 минут и более), то радиорозетка №5 выключается. Диапазон значений -55 … 125. Значение -99  - это выключить режим")

        'подсказки для gprs
        ToolTip1.SetToolTip(CheckBox_gprs, "ВКЛ передачу данных на сервер через GPRS при вкл/выкл охраны, при тревоге, периодические даные (если установлено не 0)")
        ' The APN is specific to the SIM card, so the text points the user to the SIM instructions
        ' or the carrier rather than giving a value.
        ToolTip1.SetToolTip(TextBox_apn, "Точка доступа (APN) к Интернету через GPRS для SIM-карты прибора (см. инструкцию к вашей SIM-карте или узнавайте у оператора связи)")
        ' The server field accepts either a numeric IP address or a domain name, and the text
        ' gives one example of each.
        ToolTip1.SetToolTip(TextBox_ip, "IP-адрес или доменное имя сервера для приема данных от прибора, например, 203.0.113.10 или server.example")
        ' The text gives 80 as the usual port when the receiver is a web server.
        ToolTip1.SetToolTip(TextBox_port, "Порт сервера для приема данных от прибора, для веб-сервера обычно равен 80")
        ' The period is in minutes, from 0 to 99; for example, 15 sends data every 15 minutes. 0
        ' turns off only the periodic reports: data is still sent on alarm and on arming or
        ' disarming, as long as the GPRS checkbox above is on.
        ToolTip1.SetToolTip(TextBox_period, "Периодичность передачи данных на сервер в минутах, если ВКЛ передача данных через GPRS. Диапазон от 0 до 99. Значение 0 - это выключены периодические данные (будут только при тревоге, при пост/снятии охраны)")

        'Подсказки по sms- сообщениям
        ToolTip1.SetToolTip(TextBox_i1_no, "Текст в SMS при нарушении входа-1 (до 19 латинских символов)")
        ' Message texts come in pairs for each wired input, one for a violation (_no) and one for
        ' a restore (_ok), and most are capped at 19 Latin characters.
        ToolTip1.SetToolTip(TextBox_i1_ok, "Текст в SMS при восстановлении входа-1 (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i2_no, "Текст в SMS при нарушении входа-2 (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i2_ok, "Текст в SMS при восстановлении входа-2 (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i3_no, "Текст в SMS при нарушении входа-3 (до 14 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i3_ok, "Текст в SMS при восстановлении входа-3 (до 19 латинских символов)")
        ' Arming and disarming each have their own SMS text, separate from the per-input pairs.
        ToolTip1.SetToolTip(TextBox_oxrana_on, "Текст в SMS при постановке на охрану (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_oxrana_of, "Текст в SMS при снятии с охраны (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i4_no, "Текст в SMS при нарушении входа-4 (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_i4_ok, "Текст в SMS при восстановлении входа-4 (до 19 латинских символов)")
        ' Mains on/off and low-battery messages belong together with the two voltage thresholds
        ' below, which decide when these texts are sent.
        ToolTip1.SetToolTip(TextBox_220_on, "Текст в SMS при включении 220В (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_220_off, "Текст в SMS при выключении 220В (до 19 латинских символов)")
        ToolTip1.SetToolTip(TextBox_acum_low, "Текст в SMS при разряде резервного аккумулятора (до 19 латинских символов)")

        ' Both thresholds read the same external supply voltage. This one is the low-battery
        ' level, with 10.8 to 12.2 V recommended for a backup power unit with a battery.
        ToolTip1.SetToolTip(TextBox_akum_porog, "Значение внешнего напряжения питания прибора в Вольтах, при понижении которого происходит смс-оповещение о разряде резервного аккумулятора. Предполагается использование ББП с резервным аккумулятором. Рекомендуемые значения от 10.8 до 12.2")
        ' The recommended mains range, 12.6 to 13.8 V, sits entirely above the battery range. With
        ' typical settings such as 13.2 and 11.5, a falling supply crosses the mains threshold
        ' first and the battery threshold later. The text also notes a delay of a couple of
        ' minutes before the alert.
        ToolTip1.SetToolTip(TextBox_220_porog, "Значение внешнего напряжения питания прибора в Вольтах, выше которого прибор считает, что 220В есть, а ниже которого прибор считает, что 220В нет. При переходе через это пороговое значение через пару минут происходит смс-оповещение. Предполагается использование ББП с резервным аккумулятором. Рекомендуемые значения от 12.6 до 13.8, что зависит от свойств ББП")

        ' The counter always takes all five decimal digits, so a value of 190 is entered with
        ' leading zeros as 00190.
        ToolTip1.SetToolTip(TextBox_pulse, "Текущеи показания 5-ти разрядного счетчика импульсов (при необходимости поменять необходимо вводить все 5 разрядов в десятеричном формате, например, 00190)")

        ' The code is the five DIP switch positions on the radio socket, written as 0 for off and
        ' 1 for on. For example, switches 1 and 3 on gives 10100. All five digits are required.
        ToolTip1.SetToolTip(TextBox_tx_code, "Если используется внешний радиопередатчик типа YF-ТХ01 для управления радиорозетками типа Expert light FHT-6868, то необходимо ввести положение 5-ти дип-переключателей на радиорозетке - это код радиопередатчика пульта управления (0-выкл, 1-вкл, вводить все 5 разрядов)")


        'Выходы и входы:
        ToolTip1.SetToolTip(ComboBox_vx3, "Прямой - постановка на охрану при появлении минуса на входе-3, а снятие при обрыве минуса, Инверсный - наоборот по отношению к предыдущему, Импульсный - при каждом очередном импульсе (появился/исчез минус) меняется положение охраны на противоположенное. """"Охранный""""- вход-3 будет нормальный, то есть моментальная тревога с сиреной при сработке входа в охране  ")
        ' The three output combos share one generic prompt, because each output's choices live in
        ' the combo's own item list.
        ToolTip1.SetToolTip(ComboBox_out1, "Выберите назначение выхода-1")
        ToolTip1.SetToolTip(ComboBox_out2, "Выберите назначение выхода-2")
        ToolTip1.SetToolTip(ComboBox_out3, "Выберите назначение выхода-3")

        ' The entry delay applies only to the first trip of input 1 while armed, and gives time to
        ' disarm before any alarm is raised.
        ToolTip1.SetToolTip(ComboBox_vx1_delay, "Задержка тревоги при первой сработке входа-1 в режиме охрана - предоставляется возможность снять охрану без тревожного оповещения")
        ' This is a delay before arming takes effect when arming comes from input 3, not an alarm
        ' delay.
        ToolTip1.SetToolTip(ComboBox_vx3_delay, "Задержка на постановку охраны входом-3")

        ' Checked makes input 4 silent and active around the clock. Unchecked leaves it a normal
        ' input with an instant siren alarm while armed.
        ToolTip1.SetToolTip(CheckBox_z4_24h, "ВКЛ режим входа-4 как тихий (без Сирены) и круглосуточный (при вкл/выкл охране), если ВЫКЛ, то вход-4 будет нормальный, то есть моментальная тревога с сиреной при сработке входа в охране")
        ' Pass-through means input 2 is ignored while the input-1 entry delay is running, so a
        ' person walking in through the entry door does not trip it.
        ToolTip1.SetToolTip(CheckBox_vx2_proxod, "ВКЛ режим входа-2 как Проходной (не срабатывает после сработки входа-1 во время задержки тревоги), если ВЫКЛ, то вход-2 будет нормальный, то есть моментальная тревога с сиреной при сработке входа в охране")

        ' Per the text, these manual switches matter only when the output is in the user mode and
        ' not in a pulse mode.
        ToolTip1.SetToolTip(CheckBox_output1, "ВКЛ выход-1 (подать минус), когда он в пользовательском, не импульсном режиме")
        ToolTip1.SetToolTip(CheckBox_output2, "ВКЛ выход-2 (подать минус), когда он в пользовательском, не импульсном режиме")
        ToolTip1.SetToolTip(CheckBox_output3, "ВКЛ выход-3 (подать минус), когда он в пользовательском, не импульсном режиме")

        ' Output names share the 10-character Latin limit with the sensor names.
        ToolTip1.SetToolTip(TextBox_out1, "Введите имя выхода 1 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_out2, "Введите имя выхода 2 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_out3, "Введите имя выхода 3 (до 10 латинских символов)")


        ' Eight radio sensors, each with a name box and the three flag checkboxes that follow, all
        ' indexed 1 to 8.
        ToolTip1.SetToolTip(TextBox_r1, "Введите имя радиодатчика номер 1 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r2, "Введите имя радиодатчика номер 2 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r3, "Введите имя радиодатчика номер 3 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r4, "Введите имя радиодатчика номер 4 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r5, "Введите имя радиодатчика номер 5 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r6, "Введите имя радиодатчика номер 6 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r7, "Введите имя радиодатчика номер 7 (до 10 латинских символов)")
        ToolTip1.SetToolTip(TextBox_r8, "Введите имя радиодатчика номер 8 (до 10 латинских символов)")

        ' Marks a radio sensor as a reed-switch (opening) detector.
        ToolTip1.SetToolTip(CheckBox_gerkon_r1, "необходимо ВКЛ, если радиодатчик 1 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r2, "необходимо ВКЛ, если радиодатчик 2 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r3, "необходимо ВКЛ, если радиодатчик 3 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r4, "необходимо ВКЛ, если радиодатчик 4 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r5, "необходимо ВКЛ, если радиодатчик 5 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r6, "необходимо ВКЛ, если радиодатчик 6 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r7, "необходимо ВКЛ, если радиодатчик 7 является герконом (датчик открытия)")
        ToolTip1.SetToolTip(CheckBox_gerkon_r8, "необходимо ВКЛ, если радиодатчик 8 является герконом (датчик открытия)")

        ' Marks a radio sensor as active around the clock regardless of arming; the text gives a
        ' smoke detector as the example.
        ToolTip1.SetToolTip(CheckBox_24h_r1, "ВКЛ, если необходимо установить радиодатчик 1 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r2, "ВКЛ, если необходимо установить радиодатчик 2 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r3, "ВКЛ, если необходимо установить радиодатчик 3 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r4, "ВКЛ, если необходимо установить радиодатчик 4 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r5, "ВКЛ, если необходимо установить радиодатчик 5 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r6, "ВКЛ, если необходимо установить радиодатчик 6 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r7, "ВКЛ, если необходимо установить радиодатчик 7 как круглосуточный (например, датчик дыма)")
        ToolTip1.SetToolTip(CheckBox_24h_r8, "ВКЛ, если необходимо установить радиодатчик 8 как круглосуточный (например, датчик дыма)")

        ' Turns on supervision of the sensor's periodic test signals, which the text says is used
        ' to check that the sensor is still present.
        ToolTip1.SetToolTip(CheckBox_test_r1, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 1 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r2, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 2 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r3, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 3 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r4, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 4 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r5, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 5 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r6, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 6 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r7, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 7 (например, для контроля наличия датчика)")
        ToolTip1.SetToolTip(CheckBox_test_r8, "ВКЛ, если необходимо контролировать тестовые периодические сигналы радиодатчика 8 (например, для контроля наличия датчика)")

        ' Numbers go in international format with a leading plus sign. User 1 also receives the
        ' balance reports described below.
        ToolTip1.SetToolTip(TextBox_phone1, "Введите в международном формате номер Пользователя-1, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone2, "Введите в международном формате номер Пользователя-2, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone3, "Введите в международном формате номер Пользователя-3, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone4, "Введите в международном формате номер Пользователя-4, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone5, "Введите в международном формате номер Пользователя-5, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone6, "Введите в международном формате номер Пользователя-6, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone7, "Введите в международном формате номер Пользователя-7, например +380671234567")
        ToolTip1.SetToolTip(TextBox_phone8, "Введите в международном формате номер Пользователя-8, например +380671234567")

        ' The threshold runs from 0 to 99 units, with 0 turning balance tracking off; per the
        ' text, 99 stands for 1000 units rather than 99. The USSD request runs once a day, only
        ' the carrier's Latin-script reply is analysed, and a low result is sent once by SMS to
        ' the first user.
        ToolTip1.SetToolTip(TextBox_balanse, "Порог Баланса SIM-карты прибора, диапазон от 0 до 99 единиц (для Украины это гривны), 0 – выключено слежение за балансом, а 99 это 1000 единиц. USSD-запрос на Баланс выполняется один раз каждые сутки (анализируется ответ оператора в латинице). При балансе ниже установленного порога результат запроса разово отсылается через sms на Хозяина-1.")
        ' The PIN for SMS commands is exactly four digits.
        ToolTip1.SetToolTip(TextBox_pin, "Секретный код sms-команд, вводить 4-е цифры")
        ' This USSD string is sent only when balance tracking is on, meaning the threshold above
        ' is not 0.
        ToolTip1.SetToolTip(TextBox_ussd, "USSD-запрос на Баланс, который выполняется один раз каждые сутки (анализируется ответ оператора в латинице), если включено слежение за балансом")

        'Режимы оповещения пользователя
        ToolTip1.SetToolTip(CheckBox_sirena_oxr, "ВКЛ сигналы Сирены при постановке/снятии охраны")
        ' Per-user switch for power-related SMS: mains on/off and a discharged backup battery.
        ToolTip1.SetToolTip(CheckBox_220V1, "ВКЛ sms-оповещение на Пользователя-1 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V2, "ВКЛ sms-оповещение на Пользователя-2 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V3, "ВКЛ sms-оповещение на Пользователя-3 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V4, "ВКЛ sms-оповещение на Пользователя-4 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V5, "ВКЛ sms-оповещение на Пользователя-5 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V6, "ВКЛ sms-оповещение на Пользователя-6 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V7, "ВКЛ sms-оповещение на Пользователя-7 при вкл/выкл 220В, разряде резервного аккумулятора")
        ToolTip1.SetToolTip(CheckBox_220V8, "ВКЛ sms-оповещение на Пользователя-8 при вкл/выкл 220В, разряде резервного аккумулятора")

        ' Per-user switch for arming and disarming SMS, whichever way the state was changed.
        ToolTip1.SetToolTip(CheckBox_oxrana1, "ВКЛ sms-оповещение на Пользователя-1 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana2, "ВКЛ sms-оповещение на Пользователя-2 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana3, "ВКЛ sms-оповещение на Пользователя-3 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana4, "ВКЛ sms-оповещение на Пользователя-4 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana5, "ВКЛ sms-оповещение на Пользователя-5 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana6, "ВКЛ sms-оповещение на Пользователя-6 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana7, "ВКЛ sms-оповещение на Пользователя-7 при вкл/выкл охраны (любым способом)")
        ToolTip1.SetToolTip(CheckBox_oxrana8, "ВКЛ sms-оповещение на Пользователя-8 при вкл/выкл охраны (любым способом)")

        ' Master per-user SMS switch covering alarm/restore, temperature, power and arming
        ' messages; the narrower checkboxes above pick out categories within it.
        ToolTip1.SetToolTip(CheckBox_sms1, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-1")
        ToolTip1.SetToolTip(CheckBox_sms2, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-2")
        ToolTip1.SetToolTip(CheckBox_sms3, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-3")
        ToolTip1.SetToolTip(CheckBox_sms4, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-4")
        ToolTip1.SetToolTip(CheckBox_sms5, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-5")
        ToolTip1.SetToolTip(CheckBox_sms6, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-6")
        ToolTip1.SetToolTip(CheckBox_sms7, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-7")
        ToolTip1.SetToolTip(CheckBox_sms8, "Общий ВКЛЮЧАТЕЛЬ sms-оповещений (тревога/восстановление, температура, питание, вкл/выкл. охраны) на Пользователя-8")

        ' Per-user alarm voice call when inputs are violated.
        ToolTip1.SetToolTip(CheckBox_ring1, "ВКЛ тревожный звонок на Пользователя-1 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring2, "ВКЛ тревожный звонок на Пользователя-2 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring3, "ВКЛ тревожный звонок на Пользователя-3 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring4, "ВКЛ тревожный звонок на Пользователя-4 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring5, "ВКЛ тревожный звонок на Пользователя-5 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring6, "ВКЛ тревожный звонок на Пользователя-6 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring7, "ВКЛ тревожный звонок на Пользователя-7 при нарушении входов")
        ToolTip1.SetToolTip(CheckBox_ring8, "ВКЛ тревожный звонок на Пользователя-8 при нарушении входов")

        ' When checked, the device answers this user's call. When unchecked, it rejects the call
        ' and toggles the arming state, so a missed call works as a remote arm/disarm.
        ToolTip1.SetToolTip(CheckBox_ans1, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-1, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans2, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-2, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans3, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-3, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans4, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-4, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans5, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-5, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans6, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-6, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans7, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-7, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")
        ToolTip1.SetToolTip(CheckBox_ans8, "ВКЛ автоподнятие трубки прибором при входящем звонке Пользователя-8, если ВЫКЛ, то входящий звонок прибор будет отбивать и менять состояние охраны на противоположенное значение")

        ' Decides the arming state right after a configuration upload: checked arms the device,
        ' unchecked leaves it disarmed.
        ToolTip1.SetToolTip(CheckBox_oxrana, "ВКЛ охрану при обновлении конфигурации, иначе после обновления настроек охрана будет выключена")

        'Кнопки управления:
        ToolTip1.SetToolTip(Button_exit, "Выйти из программы")
        ' Factory defaults reset every setting, not just the visible page.
        ToolTip1.SetToolTip(Button_default, "Установить все настройки в заводские значения - сброс всех настроек")
        ToolTip1.SetToolTip(Button_save, "Сохранить настройки в файл")
        ToolTip1.SetToolTip(Button_open, "Открыть файл с настройками")
        ' Text_file_name only displays the name of the settings file currently open, for use with
        ' the open and save buttons above.
        ToolTip1.SetToolTip(Text_file_name, "Имя открытого файла с настройками")

    End Sub

#End Region

End Class
