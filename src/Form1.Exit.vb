Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' ToolTip1 is Public while every other control is Friend, so code outside this assembly can
    ''' reach it. Narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip

#End Region
#Region " Program code "


    '*************************************************************************
    ' закрываем программу
    '*************************************************************************
    ''' <exclude>
    ''' Обработчик нажатия на кнопку "Закрыть".
    ''' </exclude>
    ''' <param name="sender">Кнопка.</param>
    ''' <param name="e">Параметры события.</param>
    Private Sub Button_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_exit.Click
        End
    End Sub

#End Region

End Class
