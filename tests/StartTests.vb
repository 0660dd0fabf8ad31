''' <summary>
''' Checks a started Form1: its tabs, filled lists and tooltips after Load, and a Help window that,
''' unlike Load's About, is not modal. While Help is open, the main form's typing rules still run,
''' and OK closes the window.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_shows_About_then_the_filled_main_form()
        Assert.True(form.Visible)
        Assert.Equal(6, form.TabControl1.TabPages.Count)
        Assert.Equal(256, form.ComboBox_out1.Items.Count)
        Assert.Equal(256, form.ComboBox_out2.Items.Count)
        Assert.Equal(256, form.ComboBox_out3.Items.Count)
        Assert.Equal(10, form.ComboBox_vx1_delay.Items.Count)
        Assert.Equal(10, form.ComboBox_vx3_delay.Items.Count)
        Assert.StartsWith("Порт сервера", form.ToolTip1.GetToolTip(form.TextBox_port))
    End Sub

    <Fact>
    Public Sub Help_opens_About_without_blocking_the_main_form()
        Assert.Empty(Answer(Sub() form.Button_help.PerformClick()))
        Dim about = Application.OpenForms.OfType(Of About)().Single()
        Assert.True(about.Visible)
        Assert.False(about.Modal)
        form.TextBox_phone1.Text = "+7a9"
        Assert.Equal("+7", form.TextBox_phone1.Text)
        about.Button_ok.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of About)())
    End Sub

End Class
