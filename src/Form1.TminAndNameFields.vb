' Limits what can be typed into a group of text boxes on the form by rewriting each box's Text
' from its own TextChanged handler. Five handlers keep a signed whole number. A stray character
' cuts the entry back to what came before it, or replaces it with 5 when it is the first
' character, and a number longer than three characters or outside -55 to 125 is also reset to 5.
' The other handlers keep only characters whose Asc code lies from 32 to 126, cut the entry at the
' first other character, and then cap its length at 28, 24 or 10 characters. Because each handler
' assigns Text, a change it makes raises TextChanged again, so the shortened value is checked by a
' nested run of the same handler.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub TextBox_Tmin_1820_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1820_1.TextChanged
        Dim text1 As String
        Dim i As Integer
        text1 = TextBox_Tmin_1820_1.Text
        ' An empty box is left empty rather than reset, so the user can clear it and type afresh.
        If text1 <> "" Then
            For i = 1 To Len(text1)
                ' The character is anything other than a decimal digit; a sign is let through only
                ' in the first position, so "+5" and "-5" survive but "5-" is cut to "5".
                If (Mid(text1, i, 1) <> "0") And (Mid(text1, i, 1) <> "1") And (Mid(text1, i, 1) <> "2") And (Mid(text1, i, 1) <> "3") And (Mid(text1, i, 1) <> "4") And (Mid(text1, i, 1) <> "5") And (Mid(text1, i, 1) <> "6") And (Mid(text1, i, 1) <> "7") And (Mid(text1, i, 1) <> "8") And (Mid(text1, i, 1) <> "9") Then
                    If (Mid(text1, i, 1) = "-" Or Mid(text1, i, 1) = "+") And (i = 1) Then
                        Continue For
                    Else
                        ' Keeps the characters before the first bad one, so "12a3" becomes "12".
                        ' When the bad character is first, Mid with length 0 gives an empty
                        ' string, which is then replaced with 5, so "x12" becomes "5".
                        text1 = Mid(text1, 1, i - 1)
                        If i = 1 Then
                            text1 = 5
                        End If
                        ' When this assignment changes the text, a nested run of this handler
                        ' checks the shorter value before this run goes on; text1 already holds
                        ' the same value, so the tests below agree with it.
                        TextBox_Tmin_1820_1.Text = text1
                        ' Only the first bad character matters, since everything after it has
                        ' already been dropped.
                        Exit For
                    End If
                End If
            Next i
            ' CInt would throw on a lone sign or an empty string, so these partial entries are
            ' left as typed, which lets the user go on to type digits after a sign.
            If text1 = "-" Or text1 = "+" Or text1 = "" Then
                Exit Sub
            End If
            ' The length test counts the sign. So "-55" passes, but "+125" is four characters and
            ' is reset even though 125 is in range. "-56" and "126" fail the range and also become
            ' 5. The length is tested first, so a pasted number too long for CInt is reset too.
            If (Len(text1) > 3) OrElse (CInt(text1) > 125) OrElse (CInt(text1) < -55) Then
                TextBox_Tmin_1820_1.Text = 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the first Tmin handler, applied to TextBox_Tmin_1820_2: digits with an
    ''' optional leading sign, three characters at most, -55 to 125, and 5 as the fallback.
    ''' </summary>
    Private Sub TextBox_Tmin_1820_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1820_2.TextChanged
        Dim text1 As String
        Dim i As Integer
        text1 = TextBox_Tmin_1820_2.Text
        If text1 <> "" Then
            For i = 1 To Len(text1)
                If (Mid(text1, i, 1) <> "0") And (Mid(text1, i, 1) <> "1") And (Mid(text1, i, 1) <> "2") And (Mid(text1, i, 1) <> "3") And (Mid(text1, i, 1) <> "4") And (Mid(text1, i, 1) <> "5") And (Mid(text1, i, 1) <> "6") And (Mid(text1, i, 1) <> "7") And (Mid(text1, i, 1) <> "8") And (Mid(text1, i, 1) <> "9") Then
                    If (Mid(text1, i, 1) = "-" Or Mid(text1, i, 1) = "+") And (i = 1) Then
                        Continue For
                    Else
                        ' For example "-7z" is cut to "-7"; a bad first character, as in "z7",
                        ' leaves nothing, so the box becomes 5.
                        text1 = Mid(text1, 1, i - 1)
                        If i = 1 Then
                            text1 = 5
                        End If
                        TextBox_Tmin_1820_2.Text = text1
                        Exit For
                    End If
                End If
            Next i
            If text1 = "-" Or text1 = "+" Or text1 = "" Then
                Exit Sub
            End If
            ' The bounds themselves are kept: "-55" and "125" stay, while "-56" and "126" are
            ' replaced by 5.
            If (Len(text1) > 3) OrElse (CInt(text1) > 125) OrElse (CInt(text1) < -55) Then
                TextBox_Tmin_1820_2.Text = 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit, sign and range rules, for TextBox_Tmin_1820_3.
    ''' </summary>
    Private Sub TextBox_Tmin_1820_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1820_3.TextChanged
        Dim text1 As String
        Dim i As Integer
        text1 = TextBox_Tmin_1820_3.Text
        If text1 <> "" Then
            For i = 1 To Len(text1)
                If (Mid(text1, i, 1) <> "0") And (Mid(text1, i, 1) <> "1") And (Mid(text1, i, 1) <> "2") And (Mid(text1, i, 1) <> "3") And (Mid(text1, i, 1) <> "4") And (Mid(text1, i, 1) <> "5") And (Mid(text1, i, 1) <> "6") And (Mid(text1, i, 1) <> "7") And (Mid(text1, i, 1) <> "8") And (Mid(text1, i, 1) <> "9") Then
                    If (Mid(text1, i, 1) = "-" Or Mid(text1, i, 1) = "+") And (i = 1) Then
                        Continue For
                    Else
                        text1 = Mid(text1, 1, i - 1)
                        If i = 1 Then
                            text1 = 5
                        End If
                        TextBox_Tmin_1820_3.Text = text1
                        Exit For
                    End If
                End If
            Next i
            ' Leaving a lone "-" in place is what lets a negative value be typed one key at a
            ' time.
            If text1 = "-" Or text1 = "+" Or text1 = "" Then
                Exit Sub
            End If
            ' For example "99" is kept and "200" becomes 5.
            If (Len(text1) > 3) OrElse (CInt(text1) > 125) OrElse (CInt(text1) < -55) Then
                TextBox_Tmin_1820_3.Text = 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit, sign and range rules, for TextBox_Tmin_1820_4.
    ''' </summary>
    Private Sub TextBox_Tmin_1820_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1820_4.TextChanged
        Dim text1 As String
        Dim i As Integer
        text1 = TextBox_Tmin_1820_4.Text
        If text1 <> "" Then
            For i = 1 To Len(text1)
                If (Mid(text1, i, 1) <> "0") And (Mid(text1, i, 1) <> "1") And (Mid(text1, i, 1) <> "2") And (Mid(text1, i, 1) <> "3") And (Mid(text1, i, 1) <> "4") And (Mid(text1, i, 1) <> "5") And (Mid(text1, i, 1) <> "6") And (Mid(text1, i, 1) <> "7") And (Mid(text1, i, 1) <> "8") And (Mid(text1, i, 1) <> "9") Then
                    If (Mid(text1, i, 1) = "-" Or Mid(text1, i, 1) = "+") And (i = 1) Then
                        Continue For
                    Else
                        text1 = Mid(text1, 1, i - 1)
                        If i = 1 Then
                            ' text1 is a String, so the Integer 5 is stored as "5" by implicit
                            ' conversion.
                            text1 = 5
                        End If
                        TextBox_Tmin_1820_4.Text = text1
                        Exit For
                    End If
                End If
            Next i
            If text1 = "-" Or text1 = "+" Or text1 = "" Then
                Exit Sub
            End If
            If (Len(text1) > 3) OrElse (CInt(text1) > 125) OrElse (CInt(text1) < -55) Then
                TextBox_Tmin_1820_4.Text = 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same digit, sign and range rules, for TextBox_Tmin_1820_5.
    ''' </summary>
    Private Sub TextBox_Tmin_1820_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tmin_1820_5.TextChanged
        Dim text1 As String
        Dim i As Integer
        text1 = TextBox_Tmin_1820_5.Text
        If text1 <> "" Then
            For i = 1 To Len(text1)
                If (Mid(text1, i, 1) <> "0") And (Mid(text1, i, 1) <> "1") And (Mid(text1, i, 1) <> "2") And (Mid(text1, i, 1) <> "3") And (Mid(text1, i, 1) <> "4") And (Mid(text1, i, 1) <> "5") And (Mid(text1, i, 1) <> "6") And (Mid(text1, i, 1) <> "7") And (Mid(text1, i, 1) <> "8") And (Mid(text1, i, 1) <> "9") Then
                    If (Mid(text1, i, 1) = "-" Or Mid(text1, i, 1) = "+") And (i = 1) Then
                        Continue For
                    Else
                        text1 = Mid(text1, 1, i - 1)
                        If i = 1 Then
                            text1 = 5
                        End If
                        TextBox_Tmin_1820_5.Text = text1
                        Exit For
                    End If
                End If
            Next i
            If text1 = "-" Or text1 = "+" Or text1 = "" Then
                Exit Sub
            End If
            ' Len is tested before CInt, and OrElse stops at the first true test, so a long run of
            ' digits never reaches CInt.
            If (Len(text1) > 3) OrElse (CInt(text1) > 125) OrElse (CInt(text1) < -55) Then
                TextBox_Tmin_1820_5.Text = 5
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts only characters whose Asc code is 32 to 126, the printable ASCII range including
    ''' space, and holds the entry to 28 characters.
    ''' </summary>
    Private Sub TextBox_apn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_apn.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_apn.Text
        If text1 = "" Then
            Exit Sub
        End If
        ' The loop walks the local copy taken at entry, not the box. After a cut, later positions
        ' are still read from the original string, and a second bad character further on cuts past
        ' the new end and changes nothing.
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            ' Control characters such as tab (9) or line feed (10) fall below 32 and fail the
            ' test.
            asci = Asc(Mid(text1, i, 1))
            ' The three ranges join up into 32 to 126; a character inside them needs no action.
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' For example "ab", a tab and then "cd" leaves "ab": the entry is cut at the first
                ' bad character, not just stripped of it.
                TextBox_apn.Text = Mid(TextBox_apn.Text, 1, i - 1)
            End If
        Next i
        ' The cap runs after filtering, so an entry of 30 good characters keeps its first 28.
        If Len(TextBox_apn.Text) > 28 Then
            TextBox_apn.Text = Mid(TextBox_apn.Text, 1, 28)
        End If
    End Sub

    ''' <summary>
    ''' Same character test as the APN box, with a cap of 24 characters.
    ''' </summary>
    Private Sub TextBox_ip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ip.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_ip.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' Because the entry is cut rather than cleaned, everything typed after a bad
                ' character is lost as well.
                TextBox_ip.Text = Mid(TextBox_ip.Text, 1, i - 1)
            End If
        Next i
        ' Measured on the box after any cut, so a cut entry is shortened further only if it is
        ' still over 24.
        If Len(TextBox_ip.Text) > 24 Then
            TextBox_ip.Text = Mid(TextBox_ip.Text, 1, 24)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_r7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_r7.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_r7.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            ' Space (32) and tilde (126) are the ends of the accepted range.
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                TextBox_r7.Text = Mid(TextBox_r7.Text, 1, i - 1)
            End If
        Next i
        ' For example 12 good characters are cut to the first 10.
        If Len(TextBox_r7.Text) > 10 Then
            TextBox_r7.Text = Mid(TextBox_r7.Text, 1, 10)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_r8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_r8.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_r8.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' Each cut assigns Text and so runs this handler again on the shorter value, which
                ' then passes the filter.
                TextBox_r8.Text = Mid(TextBox_r8.Text, 1, i - 1)
            End If
        Next i
        ' The cap is applied to the box text, which any cut above has already shortened.
        If Len(TextBox_r8.Text) > 10 Then
            TextBox_r8.Text = Mid(TextBox_r8.Text, 1, 10)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_1820_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_1820_1.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_1820_1.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' Position i is 1-based, so Mid with length i - 1 keeps exactly the characters
                ' before the bad one, and an empty box results when the first character is bad.
                TextBox_1820_1.Text = Mid(TextBox_1820_1.Text, 1, i - 1)
            End If
        Next i
        If Len(TextBox_1820_1.Text) > 10 Then
            ' The box is left unchanged when it already holds 10 characters or fewer.
            TextBox_1820_1.Text = Mid(TextBox_1820_1.Text, 1, 10)
        End If
    End Sub


    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_1820_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_1820_2.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_1820_2.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' The box is cut at the first character whose code is outside 32 to 126.
                TextBox_1820_2.Text = Mid(TextBox_1820_2.Text, 1, i - 1)
            End If
        Next i
        If Len(TextBox_1820_2.Text) > 10 Then
            ' An entry of exactly 10 characters is left as it is; the eleventh and later
            ' characters are dropped.
            TextBox_1820_2.Text = Mid(TextBox_1820_2.Text, 1, 10)
        End If
    End Sub


    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_1820_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_1820_3.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_1820_3.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' The box is cut at the first character whose code is outside 32 to 126, keeping
                ' what came before it.
                TextBox_1820_3.Text = Mid(TextBox_1820_3.Text, 1, i - 1)
            End If
        Next i
        If Len(TextBox_1820_3.Text) > 10 Then
            ' The cap applies after filtering, so it only acts on entries made wholly of accepted
            ' characters.
            TextBox_1820_3.Text = Mid(TextBox_1820_3.Text, 1, 10)
        End If
    End Sub


    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_1820_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_1820_4.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_1820_4.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' Everything from the first character with a code outside 32 to 126 onward is
                ' removed.
                TextBox_1820_4.Text = Mid(TextBox_1820_4.Text, 1, i - 1)
            End If
        Next i
        If Len(TextBox_1820_4.Text) > 10 Then
            ' The box is held to its first 10 characters.
            TextBox_1820_4.Text = Mid(TextBox_1820_4.Text, 1, 10)
        End If
    End Sub


    ''' <summary>
    ''' Same filter as TextBox_apn, capped at 10 characters.
    ''' </summary>
    Private Sub TextBox_1820_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) handles TextBox_1820_5.TextChanged
        Dim text1 As String
        Dim i As Integer
        Dim asci As Integer
        text1 = TextBox_1820_5.Text
        If text1 = "" Then
            Exit Sub
        End If
        For i = 1 To Len(text1)
            If Len(text1) = 0 Then
                Exit For
            End If
            asci = Asc(Mid(text1, i, 1))
            If (asci >= 32 And asci <= 64) Or (asci >= 65 And asci <= 96) Or (asci >= 97 And asci <= 126) Then

            Else
                ' As in the other filters, a bad first character empties the box.
                TextBox_1820_5.Text = Mid(TextBox_1820_5.Text, 1, i - 1)
            End If
        Next i
        If Len(TextBox_1820_5.Text) > 10 Then
            ' The cap is the last step, so whatever remains after filtering is held to 10
            ' characters.
            TextBox_1820_5.Text = Mid(TextBox_1820_5.Text, 1, 10)
        End If
    End Sub
End Class
