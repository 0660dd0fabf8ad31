' Filters the form's temperature text boxes and its port text box as the user types, each handler
' rewriting the text of the box it watches. Every temperature handler keeps an optional leading
' sign plus digits and cuts the text at the first other character. It falls back to a fixed
' default when the first character is bad, or when the number has more than three characters or
' lies outside -55 to 125. The Tmin box falls back to 5, the Tmax boxes to 40 and the Tn box to
' -99. The Tn handler also locks ComboBox_out3 to its first item while a valid value is entered,
' and unlocks it when the box holds -99. Writing a changed Text back raises the box's TextChanged
' again, so each handler can rerun on its own corrected text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Trace for the Tmin box: '12a3' stops at 'a' and becomes '12'. 'a12' leaves an empty prefix
    ''' and becomes '5'. '200' passes the scan but the range check at the end resets it to '5'.
    ''' </summary>
    Private Sub TextBox_Tmin_1821_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1821.TextChanged

        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmin_1821.Text
        ' An empty box is left alone, so the user can clear it before typing a new value.
        If massiv = "" Then Exit Sub
        ' Mid and Len are 1-based, so i runs from 1 to the length. Only the first offending
        ' character matters, because the loop exits after truncating.
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                ' A '-' or '+' is accepted only at position 1, and the empty Then branch just lets
                ' the scan continue. A second sign, as in '--', truncates the text to '-'.
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    ' Keeps the characters before the bad one; at i = 1 this prefix is the empty
                    ' string.
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        ' An empty prefix is replaced by the default, and the Integer 5 is
                        ' converted implicitly to the string '5'.
                        massiv = 5
                    End If
                    ' Assigning Text here reruns this handler on the shortened text.
                    TextBox_Tmin_1821.Text = massiv
                    Exit For
                End If
            End If
        Next i
        ' A lone sign or empty text is not yet a number, so CInt is skipped and the partial entry
        ' stays while the user keeps typing.
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        ' OrElse tests the length first, so CInt only ever sees at most three characters of sign
        ' and digits and cannot fail. '-55' and '125' are the inclusive ends, while '0125' or
        ' '-100' are reset by length alone.
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmin_1821.Text = 5

    End Sub

    ''' <summary>
    ''' Same filter as the Tmin handler, with 40 as the fallback for a bad first character or an
    ''' out-of-range value; for example '130' becomes '40'.
    ''' </summary>
    Private Sub TextBox_Tmax_1820_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1820_1.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1820_1.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1820_1.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1820_1.Text = 40

    End Sub

    ''' <summary>
    ''' Identical to the TextBox_Tmax_1820_1 handler, applied to its own box with the same fallback
    ''' of 40.
    ''' </summary>
    Private Sub TextBox_Tmax_1820_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1820_2.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1820_2.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1820_2.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1820_2.Text = 40

    End Sub

    ''' <summary>
    ''' Identical to the TextBox_Tmax_1820_1 handler, applied to its own box.
    ''' </summary>
    Private Sub TextBox_Tmax_1820_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1820_3.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1820_3.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1820_3.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1820_3.Text = 40

    End Sub

    ''' <summary>
    ''' Identical to the TextBox_Tmax_1820_1 handler, applied to its own box.
    ''' </summary>
    Private Sub TextBox_Tmax_1820_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1820_4.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1820_4.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1820_4.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1820_4.Text = 40

    End Sub

    ''' <summary>
    ''' Identical to the TextBox_Tmax_1820_1 handler, applied to its own box.
    ''' </summary>
    Private Sub TextBox_Tmax_1820_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1820_5.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1820_5.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1820_5.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1820_5.Text = 40

    End Sub

    ''' <summary>
    ''' Identical to the TextBox_Tmax_1820_1 handler, applied to TextBox_Tmax_1821.
    ''' </summary>
    Private Sub TextBox_Tmax_1821_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmax_1821.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tmax_1821.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        massiv = 40
                    End If
                    TextBox_Tmax_1821.Text = massiv
                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tmax_1821.Text = 40

    End Sub

    ''' <summary>
    ''' Same sign-and-digits filter for the Tn box. Its fallback -99 lies outside -55 to 125, and
    ''' the box's value also decides whether ComboBox_out3 can be changed.
    ''' </summary>
    Private Sub TextBox_Tn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tn.TextChanged
        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_Tn.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                If (Mid(massiv, i, 1) = "-" Or Mid(massiv, i, 1) = "+") And i = 1 Then
                Else
                    massiv = Mid(massiv, 1, i - 1)
                    If i = 1 Then
                        ' Trace for 'x': the prefix is empty, massiv becomes '-99' and the box
                        ' shows '-99'. The range check below then fails and sets the box to -99
                        ' again.
                        massiv = -99
                    End If
                    TextBox_Tn.Text = massiv

                    Exit For
                End If
            End If
        Next i
        If massiv = "-" Or massiv = "+" Or massiv = "" Then Exit Sub
        If Len(massiv) > 3 OrElse CInt(massiv) > 125 OrElse CInt(massiv) < -55 Then TextBox_Tn.Text = -99
        ' Any in-range value forces ComboBox_out3 to its first item and locks it. As above, the
        ' length test keeps CInt from seeing long text.
        If Len(massiv) <= 3 AndAlso CInt(massiv) <= 125 AndAlso CInt(massiv) >= -55 Then
            ComboBox_out3.SelectedIndex = 0
            ComboBox_out3.Enabled = False
        End If
        ' Text is compared with the Integer -99 by implicit conversion; text reaching here is a
        ' sign plus digits or '-99', so the comparison is numeric. Out-of-range input such as
        ' '200' was already turned into -99 above, so it too unlocks the combo box.
        If TextBox_Tn.Text = -99 Then
            ComboBox_out3.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Digits only, with no sign and no numeric range. At most six characters are kept, and invalid
    ''' text falls back to 80.
    ''' </summary>
    Private Sub TextBox_port_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_port.TextChanged


        Dim i As Integer = 0
        Dim massiv As String
        massiv = TextBox_port.Text
        If massiv = "" Then Exit Sub
        For i = 1 To Len(massiv)
            ' Unlike the temperature handlers there is no sign allowance, so '-' or '+' in any
            ' position counts as a bad character.
            If Mid(massiv, i, 1) <> "0" And Mid(massiv, i, 1) <> "1" And Mid(massiv, i, 1) <> "2" And Mid(massiv, i, 1) <> "3" And _
               Mid(massiv, i, 1) <> "4" And Mid(massiv, i, 1) <> "5" And Mid(massiv, i, 1) <> "6" And Mid(massiv, i, 1) <> "7" And _
               Mid(massiv, i, 1) <> "8" And Mid(massiv, i, 1) <> "9" Then
                ' A bad character after valid digits just truncates the text, e.g. '80a' becomes
                ' '80'. A bad first character, as in 'x8', gives the fallback 80.
                massiv = Mid(massiv, 1, i - 1)
                If i = 1 Then
                    massiv = 80
                End If
                TextBox_port.Text = massiv
                Exit For
            End If
        Next i
        If massiv = "" Then Exit Sub
        ' Only the length is checked, with no CInt, so '999999' is kept and a seventh digit resets
        ' the box to 80.
        If Len(massiv) > 6 Then TextBox_port.Text = 80


    End Sub
End Class
