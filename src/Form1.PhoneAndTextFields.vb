' Filters typing in the form's phone-number fields and short text fields as their text changes,
' trimming each field to an allowed prefix and then to a length cap. Each handler copies the
' current text and walks it one character at a time. At the first rejected character it writes
' back only the characters before it. That write raises TextChanged again, so the shorter text is
' checked in a nested call before the outer scan goes on. Phone fields take digits with one
' leading plus and share the max_len_phone cap; the other fields take character codes 32 to 126
' and are capped at 19 or 10.
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Keeps TextBox_phone5 to decimal digits, with "+" allowed only as the first character,
        ''' and at most max_len_phone characters. For example, "+7a12" becomes "+7" and "12+3"
        ''' becomes "12".
        ''' </summary>
        Private Sub TextBox_phone5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_phone5.TextChanged
            Dim i As Integer
            Dim Text_sel As String
            ' The scan walks this copy, which keeps the text as it was when the event fired even
            ' after the handler shortens the box.
            Text_sel = Me.TextBox_phone5.Text
            If Text_sel <> "" Then
                ' The loop bound comes once from the original length. After a cut, later positions
                ' lie past the shortened text, and Mid with a length beyond the end returns the
                ' whole shorter string, so later bad characters write back the same text.
                For i = 1 To Len(Text_sel)
                    ' A character is rejected when it equals none of "0" through "9"; the plus
                    ' test below then decides whether it may stay.
                    If Mid(Text_sel, i, 1) <> "0" And Mid(Text_sel, i, 1) <> "1" And Mid(Text_sel, i, 1) <> "2" And Mid(Text_sel, i, 1) <> "3" And Mid(Text_sel, i, 1) <> "4" And Mid(Text_sel, i, 1) <> "5" And Mid(Text_sel, i, 1) <> "6" And Mid(Text_sel, i, 1) <> "7" And Mid(Text_sel, i, 1) <> "8" And Mid(Text_sel, i, 1) <> "9" Then
                        ' Only position 1 may hold a plus. Otherwise the box keeps the first i - 1
                        ' characters, so a bad first character (i = 1, length 0) empties it. The
                        ' assignment re-raises TextChanged and re-checks the shorter text.
                        If Mid(Text_sel, i, 1) = "+" And i = 1 Then
                            Continue For
                        Else : Me.TextBox_phone5.Text = Mid(Me.TextBox_phone5.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' The cap runs after the scan on the possibly shortened text, and a leading plus
                ' counts toward it. If max_len_phone were 15, pasting "+" and 20 digits would keep
                ' "+" and the first 14 digits.
                If Len(Me.TextBox_phone5.Text) > max_len_phone Then
                    Me.TextBox_phone5.Text = Mid(Me.TextBox_phone5.Text, 1, max_len_phone)
                End If
            End If
        End Sub

        'проверка ввода номера телефона для объекта №6
        Private Sub TextBox_phone6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_phone6.TextChanged
            ' Same digit-and-leading-plus rule and cap as TextBox_phone5, applied to
            ' TextBox_phone6. All four phone fields read the one max_len_phone value, so changing
            ' it changes every one of them.
            Dim i As Integer
            Dim Text_sel As String
            ' Copied before any cut, so the For bound and every Mid below read the text as first
            ' typed or pasted.
            Text_sel = Me.TextBox_phone6.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Mid(Text_sel, i, 1) <> "0" And Mid(Text_sel, i, 1) <> "1" And Mid(Text_sel, i, 1) <> "2" And Mid(Text_sel, i, 1) <> "3" And Mid(Text_sel, i, 1) <> "4" And Mid(Text_sel, i, 1) <> "5" And Mid(Text_sel, i, 1) <> "6" And Mid(Text_sel, i, 1) <> "7" And Mid(Text_sel, i, 1) <> "8" And Mid(Text_sel, i, 1) <> "9" Then
                        ' A plus after position 1, for example in "8+9", fails this test and cuts
                        ' the box back to "8".
                        If Mid(Text_sel, i, 1) = "+" And i = 1 Then
                            Continue For
                        Else : Me.TextBox_phone6.Text = Mid(Me.TextBox_phone6.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Truncation here can raise TextChanged once more, but the cut text is already
                ' within the cap and made of allowed characters, so the nested call changes
                ' nothing.
                If Len(Me.TextBox_phone6.Text) > max_len_phone Then
                    Me.TextBox_phone6.Text = Mid(Me.TextBox_phone6.Text, 1, max_len_phone)
                End If
            End If
        End Sub

        'проверка ввода номера телефона для объекта №7
        Private Sub TextBox_phone7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_phone7.TextChanged
            ' Checks TextBox_phone7 in the same way as the other phone fields: digits, one
            ' optional leading plus, then the max_len_phone cap.
            Dim i As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_phone7.Text
            If Text_sel <> "" Then
                ' An empty box skips this loop entirely, so clearing the field never triggers a
                ' write back.
                For i = 1 To Len(Text_sel)
                    If Mid(Text_sel, i, 1) <> "0" And Mid(Text_sel, i, 1) <> "1" And Mid(Text_sel, i, 1) <> "2" And Mid(Text_sel, i, 1) <> "3" And Mid(Text_sel, i, 1) <> "4" And Mid(Text_sel, i, 1) <> "5" And Mid(Text_sel, i, 1) <> "6" And Mid(Text_sel, i, 1) <> "7" And Mid(Text_sel, i, 1) <> "8" And Mid(Text_sel, i, 1) <> "9" Then
                        ' With "+" at i = 1 the scan moves on without a cut. "++5" still cuts at i
                        ' = 2, leaving "+".
                        If Mid(Text_sel, i, 1) = "+" And i = 1 Then
                            Continue For
                        Else : Me.TextBox_phone7.Text = Mid(Me.TextBox_phone7.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Mid(text, 1, max_len_phone) keeps the leftmost characters, so the start of the
                ' number survives and its end is dropped.
                If Len(Me.TextBox_phone7.Text) > max_len_phone Then
                    Me.TextBox_phone7.Text = Mid(Me.TextBox_phone7.Text, 1, max_len_phone)
                End If
            End If
        End Sub

        'проверка ввода номера телефона для объекта №8
        Private Sub TextBox_phone8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_phone8.TextChanged
            ' Same handling for TextBox_phone8: digits, an optional leading plus, and the shared
            ' max_len_phone cap.
            Dim i As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_phone8.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    ' Letters, spaces, dashes and brackets all fail this test. "8 900" is cut to
                    ' "8" at the space rather than having the space removed.
                    If Mid(Text_sel, i, 1) <> "0" And Mid(Text_sel, i, 1) <> "1" And Mid(Text_sel, i, 1) <> "2" And Mid(Text_sel, i, 1) <> "3" And Mid(Text_sel, i, 1) <> "4" And Mid(Text_sel, i, 1) <> "5" And Mid(Text_sel, i, 1) <> "6" And Mid(Text_sel, i, 1) <> "7" And Mid(Text_sel, i, 1) <> "8" And Mid(Text_sel, i, 1) <> "9" Then
                        If Mid(Text_sel, i, 1) = "+" And i = 1 Then
                            Continue For
                        Else : Me.TextBox_phone8.Text = Mid(Me.TextBox_phone8.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Only text that passed the character scan reaches this cap, so the result is
                ' always a prefix of what was typed.
                If Len(Me.TextBox_phone8.Text) > max_len_phone Then
                    Me.TextBox_phone8.Text = Mid(Me.TextBox_phone8.Text, 1, max_len_phone)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Keeps the TextBox_i1_no alert text to character codes 32 through 126 and at most
        ''' 19 characters. Everything from the first rejected character onward is
        ''' dropped, as in the phone fields.
        ''' </summary>
        Private Sub TextBox_i1_no_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i1_no.TextChanged
            ' i walks the 1-based positions of the copied text, and j holds the character code of
            ' the current position.
            Dim i, j As Integer
            Dim Text_sel As String
            ' The scan runs over this snapshot. Writes to TextBox_i1_no below re-enter this
            ' handler with the shorter text before the loop resumes.
            Text_sel = Me.TextBox_i1_no.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        ' Asc returns a character code; a tab gives 9 and a line break 13, both
                        ' outside the accepted span, so either one cuts the text there.
                        j = Asc(Mid(Text_sel, i, 1))
                        ' The three ranges join into one unbroken span, 32 to 126, which covers
                        ' space, digits, punctuation and the Latin letters of both cases up to
                        ' "~". The first character outside it keeps only the i - 1 characters
                        ' before it; at i = 1 that leaves the box empty.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i1_no.Text = Mid(Me.TextBox_i1_no.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' A pasted 25-character text of accepted characters keeps its first 19 characters;
                ' the cut re-raises TextChanged, which then finds nothing to change.
                If Len(Me.TextBox_i1_no.Text) > 19 Then
                    Me.TextBox_i1_no.Text = Mid(Me.TextBox_i1_no.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_i1_ok_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i1_ok.TextChanged
            ' Same scan as TextBox_i1_no, but applied to TextBox_i1_ok.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_i1_ok.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' For example, "Sensor OK" followed by a tab and "x" is cut to "Sensor
                        ' OK".
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i1_ok.Text = Mid(Me.TextBox_i1_ok.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Cap applied after the character scan, so a text cut by the scan is already
                ' shorter than this limit only if the bad character came early enough.
                If Len(Me.TextBox_i1_ok.Text) > 19 Then
                    Me.TextBox_i1_ok.Text = Mid(Me.TextBox_i1_ok.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_i2_no_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i2_no.TextChanged
            ' Handler for TextBox_i2_no; the logic matches TextBox_i1_no line for line.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_i2_no.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' Each code is tested alone, so the position of the first rejected code
                        ' sets the cut and nothing after it is kept.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i2_no.Text = Mid(Me.TextBox_i2_no.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' The 19 is written into both the test and the Mid call; changing the limit for
                ' this field means editing both.
                If Len(Me.TextBox_i2_no.Text) > 19 Then
                    Me.TextBox_i2_no.Text = Mid(Me.TextBox_i2_no.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_i2_ok_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i2_ok.TextChanged
            ' Handler for TextBox_i2_ok, with the same filter and cap.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_i2_ok.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' A character code of exactly 32 (space) or 126 ("~") is kept, because
                        ' both ends of the span are inclusive.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i2_ok.Text = Mid(Me.TextBox_i2_ok.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Truncation keeps characters 1 to 19 and drops the rest.
                If Len(Me.TextBox_i2_ok.Text) > 19 Then
                    Me.TextBox_i2_ok.Text = Mid(Me.TextBox_i2_ok.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_i4_no_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i4_no.TextChanged
            ' Handler for TextBox_i4_no; the scan and cap match the other alert fields.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_i4_no.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' At i = 1 a rejected code leaves the box empty, because Mid is asked for
                        ' zero characters.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i4_no.Text = Mid(Me.TextBox_i4_no.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' This cap is separate from max_len_phone and is not shared with the phone fields.
                If Len(Me.TextBox_i4_no.Text) > 19 Then
                    Me.TextBox_i4_no.Text = Mid(Me.TextBox_i4_no.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_i4_ok_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_i4_ok.TextChanged
            ' Handler for TextBox_i4_ok; same filter and 19-character cap.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_i4_ok.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' Rejected characters are not skipped; the text is cut at the first one,
                        ' so "AB", a tab and "CD" becomes "AB".
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_i4_ok.Text = Mid(Me.TextBox_i4_ok.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_i4_ok.Text) > 19 Then
                    Me.TextBox_i4_ok.Text = Mid(Me.TextBox_i4_ok.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_220_off_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_220_off.TextChanged
            ' Handler for TextBox_220_off; same scan as the alert texts above.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_220_off.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' Accepted codes move straight on to the next position; only a rejected
                        ' code writes to the box.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_220_off.Text = Mid(Me.TextBox_220_off.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' A write here re-raises TextChanged on TextBox_220_off, and the nested call sees
                ' 19 accepted characters and leaves them.
                If Len(Me.TextBox_220_off.Text) > 19 Then
                    Me.TextBox_220_off.Text = Mid(Me.TextBox_220_off.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_220_on_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_220_on.TextChanged
            ' Handler for TextBox_220_on, with the same 32 to 126 filter and 19-character cap.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_220_on.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' For example, "Power on" followed by a line break and "1" keeps only
                        ' "Power on".
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_220_on.Text = Mid(Me.TextBox_220_on.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_220_on.Text) > 19 Then
                    Me.TextBox_220_on.Text = Mid(Me.TextBox_220_on.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_oxrana_of_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_oxrana_of.TextChanged
            ' Handler for TextBox_oxrana_of; same rules as the other 19-character fields.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_oxrana_of.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' An empty box skips the loop and the cap, so clearing the field is left
                        ' alone.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_oxrana_of.Text = Mid(Me.TextBox_oxrana_of.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_oxrana_of.Text) > 19 Then
                    Me.TextBox_oxrana_of.Text = Mid(Me.TextBox_oxrana_of.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_oxrana_on_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_oxrana_on.TextChanged
            ' Handler for TextBox_oxrana_on, matching TextBox_oxrana_of.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_oxrana_on.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_oxrana_on.Text = Mid(Me.TextBox_oxrana_on.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Length is counted in characters of the box text, so the limit is 19 characters
                ' whatever their codes.
                If Len(Me.TextBox_oxrana_on.Text) > 19 Then
                    Me.TextBox_oxrana_on.Text = Mid(Me.TextBox_oxrana_on.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same 32 to 126 filter and 19-character cap as TextBox_i1_no.
        ''' </summary>
        Private Sub TextBox_acum_low_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_acum_low.TextChanged
            ' Handler for TextBox_acum_low; same filter and 19-character cap.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_acum_low.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' Control characters below 32 and code 127 are outside every range, so
                        ' each of them cuts the text.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_acum_low.Text = Mid(Me.TextBox_acum_low.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_acum_low.Text) > 19 Then
                    Me.TextBox_acum_low.Text = Mid(Me.TextBox_acum_low.Text, 1, 19)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter as the alert texts above, but the length cap for relay texts is
        ''' 10 rather than 19.
        ''' </summary>
        Private Sub TextBox_r1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r1.TextChanged
            ' i and j play the same roles as in the 19-character handlers; only the cap below
            ' differs.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r1.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' Same accepted span, 32 to 126, as the alert texts.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r1.Text = Mid(Me.TextBox_r1.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' A 14-character relay text such as "Relay number 1" is cut to "Relay numb".
                If Len(Me.TextBox_r1.Text) > 10 Then
                    Me.TextBox_r1.Text = Mid(Me.TextBox_r1.Text, 1, 10)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter and 10-character cap as TextBox_r1.
        ''' </summary>
        Private Sub TextBox_r2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r2.TextChanged
            ' Handler for TextBox_r2; filter and 10-character cap as in TextBox_r1.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r2.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r2.Text = Mid(Me.TextBox_r2.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Cap runs after the scan, and writing the cut text re-enters this handler once
                ' more.
                If Len(Me.TextBox_r2.Text) > 10 Then
                    Me.TextBox_r2.Text = Mid(Me.TextBox_r2.Text, 1, 10)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter and 10-character cap as TextBox_r1.
        ''' </summary>
        Private Sub TextBox_r3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r3.TextChanged
            ' Handler for TextBox_r3, matching TextBox_r1.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r3.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' The first rejected code sets the cut; the text is kept up to that point,
                        ' not beyond it.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r3.Text = Mid(Me.TextBox_r3.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_r3.Text) > 10 Then
                    Me.TextBox_r3.Text = Mid(Me.TextBox_r3.Text, 1, 10)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter and 10-character cap as TextBox_r1.
        ''' </summary>
        Private Sub TextBox_r4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r4.TextChanged
            ' Handler for TextBox_r4, matching TextBox_r1.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r4.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r4.Text = Mid(Me.TextBox_r4.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Each relay handler writes its own 10 in both the test and the Mid call.
                If Len(Me.TextBox_r4.Text) > 10 Then
                    Me.TextBox_r4.Text = Mid(Me.TextBox_r4.Text, 1, 10)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter and 10-character cap as TextBox_r1.
        ''' </summary>
        Private Sub TextBox_r5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r5.TextChanged
            ' Handler for TextBox_r5, matching TextBox_r1.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r5.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        ' At i = 1 a rejected code clears TextBox_r5 entirely.
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r5.Text = Mid(Me.TextBox_r5.Text, 1, i - 1)
                        End If
                    End If
                Next
                If Len(Me.TextBox_r5.Text) > 10 Then
                    Me.TextBox_r5.Text = Mid(Me.TextBox_r5.Text, 1, 10)
                End If
            End If
        End Sub
        ''' <summary>
        ''' Same filter and 10-character cap as TextBox_r1.
        ''' </summary>
        Private Sub TextBox_r6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_r6.TextChanged
            ' Handler for TextBox_r6, the last of the six relay fields, with the same filter and
            ' cap.
            Dim i, j As Integer
            Dim Text_sel As String
            Text_sel = Me.TextBox_r6.Text
            If Text_sel <> "" Then
                For i = 1 To Len(Text_sel)
                    If Len(Text_sel) Then
                        j = Asc(Mid(Text_sel, i, 1))
                        If (j >= 32 And j <= 64) Or (j >= 65 And j <= 96) Or (j >= 97 And j <= 126) Then
                            Continue For
                        Else : Me.TextBox_r6.Text = Mid(Me.TextBox_r6.Text, 1, i - 1)
                        End If
                    End If
                Next
                ' Keeps the leftmost 10 characters; a text of 10 or fewer is left unchanged.
                If Len(Me.TextBox_r6.Text) > 10 Then
                    Me.TextBox_r6.Text = Mid(Me.TextBox_r6.Text, 1, 10)
                End If
            End If
        End Sub

End Class
