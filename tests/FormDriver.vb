' Drives Form1 as a user would. A modal window (About at Load, the file dialogs, MsgBox) runs its
' own message loop; a System.Windows.Forms.Timer started before the call ticks inside that loop
' and answers the window.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module FormDriver

    ''' <summary>Shows a new Form1 as the program does; Load's modal About window is closed.</summary>
    Friend Function StartForm() As Form1
        Dim form As New Form1()
        Assert.Equal({"О программе"}, Answer(Sub() form.Show()))
        Return form
    End Function

    ''' <summary>
    ''' Runs action while answering every modal window it opens: About is closed, a file dialog
    ''' gets path typed in and accepted (accepted as proposed when path is "", cancelled when it
    ''' is Nothing), and a message box is read and closed. Returns the title of each About window
    ''' and the text of each message box, in order.
    ''' </summary>
    Friend Function Answer(ByVal action As Action, Optional ByVal path As String = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim kind = window.GetType().FullName
                    If TypeOf window Is About AndAlso window.Modal Then
                        messages.Add(window.Text)
                        window.Close()
                    ElseIf kind = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                        messages.Add(CStr(window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)))
                        window.Close()
                    ElseIf kind = "System.Windows.Forms.CommonDialog+DialogForm" Then
                        If path Is Nothing Then
                            CType(window.CancelButton, Button).PerformClick()
                        Else
                            If path <> "" Then window.Controls.OfType(Of ComboBox)().Single(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                            CType(window.AcceptButton, Button).PerformClick()
                        End If
                    End If
                Next
                timer.Start()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>A new empty folder under the temp folder.</summary>
    Friend Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Function

End Module

''' <summary>Each test of a class that inherits this gets a new started Form1, closed after it.</summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly form As Form1 = StartForm()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub
End Class
