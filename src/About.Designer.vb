<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Форма переопределяет Dispose, чтобы очистить список компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_name = New System.Windows.Forms.Label()
        Me.Label_help = New System.Windows.Forms.Label()
        Me.Button_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_name
        '
        Me.Label_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label_name.Location = New System.Drawing.Point(12, 9)
        Me.Label_name.Name = "Label_name"
        Me.Label_name.Size = New System.Drawing.Size(440, 20)
        Me.Label_name.TabIndex = 0
        Me.Label_name.Text = "Конфигуратор, версия 3.4"
        '
        'Label_help
        '
        Me.Label_help.Location = New System.Drawing.Point(12, 38)
        Me.Label_help.Name = "Label_help"
        Me.Label_help.Size = New System.Drawing.Size(440, 100)
        Me.Label_help.TabIndex = 1
        Me.Label_help.Text = "Удаленное конфигурирование прибора:" & vbCrLf & _
            "1. Задайте настройки на вкладках программы." & vbCrLf & _
            "2. Нажмите ""Сохранить конфигурацию в файл"": настройки сохраняются в файл .php, " & _
            "который выводит строку ""UZ"", образ настроек (1024 байта в шестнадцатеричном виде) " & _
            "и его контрольную сумму. Прибор читает настройки из этого файла." & vbCrLf & _
            "3. Кнопка ""Открыть файл с конфигурацией"" загружает такой файл обратно в программу " & _
            "для просмотра и правки."
        '
        'Button_ok
        '
        Me.Button_ok.Location = New System.Drawing.Point(377, 145)
        Me.Button_ok.Name = "Button_ok"
        Me.Button_ok.Size = New System.Drawing.Size(75, 23)
        Me.Button_ok.TabIndex = 2
        Me.Button_ok.Text = "OK"
        Me.Button_ok.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AcceptButton = Me.Button_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 180)
        Me.Controls.Add(Me.Button_ok)
        Me.Controls.Add(Me.Label_help)
        Me.Controls.Add(Me.Label_name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "О программе"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_name As System.Windows.Forms.Label
    Friend WithEvents Label_help As System.Windows.Forms.Label
    Friend WithEvents Button_ok As System.Windows.Forms.Button
End Class
