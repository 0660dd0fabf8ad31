' Validates text the user types into this form and shows, hides, enables or disables controls that
' depend on other controls. Each text handler scans its box character by character. On a bad
' character or an out-of-range value it writes back a shortened or default text, and that write
' raises TextChanged again, so the same handler reruns on the corrected value. The selection and
' check handlers only set Visible, Checked or Enabled on sibling controls, and they share no state
' besides those controls. Because the checks run on every change, a partial entry that already
' passes is left in place while the user types.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Keeps the box to uppercase hexadecimal digits. The scan stops at the first character outside
    ''' 0–9 and A–F and keeps only what precedes it, so "12G4" becomes "12" and lowercase "1a"
    ''' becomes "1". A bad first character, as in "G12", replaces the whole entry with sixteen
    ''' zeros.
    ''' </summary>
    Private Sub TextBox_adres_1820_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_adres_1820_5.TextChanged
        Dim txt As String
        Dim I As Integer
        txt = TextBox_adres_1820_5.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Mid(txt, I, 1) <> "A" And Mid(txt, I, 1) <> "B" And Mid(txt, I, 1) <> "C" And Mid(txt, I, 1) <> "D" And Mid(txt, I, 1) <> "E" And Mid(txt, I, 1) <> "F" And Mid(txt, I, 1) <> "0" And Mid(txt, I, 1) <> "1" And Mid(txt, I, 1) <> "2" And Mid(txt, I, 1) <> "3" And Mid(txt, I, 1) <> "4" And Mid(txt, I, 1) <> "5" And Mid(txt, I, 1) <> "6" And Mid(txt, I, 1) <> "7" And Mid(txt, I, 1) <> "8" And Mid(txt, I, 1) <> "9" Then
                txt = Mid(txt, 1, I - 1)
                If I = 1 Then txt = "0000000000000000"
                ' Writing Text here raises TextChanged again, so the handler reruns on the
                ' shortened text, which now passes the scan.
                TextBox_adres_1820_5.Text = txt
                Exit For
            End If
        Next
        If txt = "" Then Exit Sub
        ' An entry over 16 characters is not cut back to 16: a 17th valid digit replaces the whole
        ' entry with sixteen zeros.
        If Len(txt) > 16 Then TextBox_adres_1820_5.Text = "0000000000000000"
    End Sub

    ''' <summary>
    ''' Only selection 255 shows the extra check box.
    ''' </summary>
    Private Sub ComboBox_out1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_out1.SelectedIndexChanged
        If ComboBox_out1.SelectedIndex = 255 Then
            CheckBox_output1.Visible = True
        Else
            ' The box is unchecked before it is hidden, so a tick left from an earlier selection
            ' does not stay set while the box cannot be seen.
            CheckBox_output1.Checked = False
            CheckBox_output1.Visible = False
        End If
        ' Selection 0 hides the label text box; any other index shows it.
        If ComboBox_out1.SelectedIndex = 0 Then
            TextBox_out1.Visible = False
        Else
            TextBox_out1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the first output, applied to the second set of controls.
    ''' </summary>
    Private Sub ComboBox_out2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_out2.SelectedIndexChanged
        If ComboBox_out2.SelectedIndex = 255 Then
            CheckBox_output2.Visible = True
        Else
            CheckBox_output2.Checked = False
            CheckBox_output2.Visible = False
        End If
        If ComboBox_out2.SelectedIndex = 0 Then
            TextBox_out2.Visible = False
        Else
            TextBox_out2.Visible = True
        End If
    End Sub

    Private Sub ComboBox_out3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_out3.SelectedIndexChanged
        ' Unlike the first two outputs, selection 0 also shows the check box here. At index 0 the
        ' check box is therefore visible while the label box is hidden.
        If ComboBox_out3.SelectedIndex = 0 Or ComboBox_out3.SelectedIndex = 255 Then
            CheckBox_output3.Visible = True
        Else
            CheckBox_output3.Checked = False
            CheckBox_output3.Visible = False
        End If
        If ComboBox_out3.SelectedIndex = 0 Then
            TextBox_out3.Visible = False
        Else
            TextBox_out3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts only digits and points. The first other character cuts the entry there, so "12a"
    ''' becomes "12", and a bad first character gives the default "13.1". A partial entry such as
    ''' "1" or "12." passes and is left alone while typing continues.
    ''' </summary>
    Private Sub TextBox_220_porog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_220_porog.TextChanged
        Dim txt As String
        Dim I As Integer
        txt = TextBox_220_porog.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Mid(txt, I, 1) <> "." And Mid(txt, I, 1) <> "0" And Mid(txt, I, 1) <> "1" And Mid(txt, I, 1) <> "2" And Mid(txt, I, 1) <> "3" And Mid(txt, I, 1) <> "4" And Mid(txt, I, 1) <> "5" And Mid(txt, I, 1) <> "6" And Mid(txt, I, 1) <> "7" And Mid(txt, I, 1) <> "8" And Mid(txt, I, 1) <> "9" Then
                txt = Mid(txt, 1, I - 1)
                ' Replacing the entry rather than emptying it keeps a value in the box. Setting
                ' Text reruns this handler on the new text.
                If I = 1 Then txt = "13.1"
                TextBox_220_porog.Text = txt
                Exit For
            End If
        Next
        If txt = "" Then Exit Sub
        ' The value times ten must fit in one byte. "25.5" gives 255 and is kept; "25.6" gives 256
        ' and is replaced by "13.1", as is any entry longer than four characters or that is not a
        ' number, such as a lone point or two points.
        If Len(txt) > 4 OrElse Not IsNumeric(txt) OrElse CInt(txt * 10) > 255 Then TextBox_220_porog.Text = "13.1"
    End Sub

    ''' <summary>
    ''' Same filter as the other threshold, with its own default "11.2": "x" becomes "11.2" and "9x"
    ''' becomes "9".
    ''' </summary>
    Private Sub TextBox_akum_porog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_akum_porog.TextChanged
        Dim txt As String
        Dim I As Integer
        txt = TextBox_akum_porog.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Mid(txt, I, 1) <> "." And Mid(txt, I, 1) <> "0" And Mid(txt, I, 1) <> "1" And Mid(txt, I, 1) <> "2" And Mid(txt, I, 1) <> "3" And Mid(txt, I, 1) <> "4" And Mid(txt, I, 1) <> "5" And Mid(txt, I, 1) <> "6" And Mid(txt, I, 1) <> "7" And Mid(txt, I, 1) <> "8" And Mid(txt, I, 1) <> "9" Then
                txt = Mid(txt, 1, I - 1)
                If I = 1 Then txt = "11.2"
                TextBox_akum_porog.Text = txt
                Exit For
            End If
        Next
        If txt = "" Then Exit Sub
        ' Same one-byte rule as the other threshold. "11.2" gives 112 and is kept; anything above
        ' 255 after multiplying by ten, longer than four characters or not a number, falls back to
        ' "11.2".
        If Len(txt) > 4 OrElse Not IsNumeric(txt) OrElse CInt(txt * 10) > 255 Then TextBox_akum_porog.Text = "11.2"
    End Sub

    ''' <summary>
    ''' Allows only characters whose Asc code lies from 32 to 126. The three ranges together cover
    ''' that span without gaps, so tabs, line breaks and codes above 126 are rejected. The box is
    ''' cut just before the first rejected character, so "AB", tab, "C" becomes "AB".
    ''' </summary>
    Private Sub TextBox_out1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_out1.TextChanged
        Dim txt As String
        Dim I As Integer
        Dim TextChar As Integer
        txt = TextBox_out1.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Len(txt) <> 0 Then
                TextChar = Asc(Mid(txt, I, 1))
                ' The empty Then branch keeps accepted characters; only the Else branch acts.
                If ((TextChar >= 32) And (TextChar <= 64)) Or ((TextChar >= 65) And (TextChar <= 96)) Or ((TextChar >= 97) And (TextChar <= 126)) Then
                Else
                    ' Cutting the box rather than txt keeps the loop on the original string. Left
                    ' with a length past the end returns the whole string, so later bad characters
                    ' at higher positions cannot shorten it further. The write raises TextChanged,
                    ' which reruns the filter on the cut text.
                    TextBox_out1.Text = Microsoft.VisualBasic.Left(TextBox_out1.Text, I - 1)
                End If
            End If
        Next
        ' After filtering, the label is capped at 10 characters.
        If Len(TextBox_out1.Text) > 10 Then TextBox_out1.Text = Microsoft.VisualBasic.Left(TextBox_out1.Text, 10)
    End Sub

    ''' <summary>
    ''' Same character filter and 10-character cap as the first output label.
    ''' </summary>
    Private Sub TextBox_out2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_out2.TextChanged
        Dim txt As String
        Dim I As Integer
        Dim TextChar As Integer
        txt = TextBox_out2.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Len(txt) <> 0 Then
                TextChar = Asc(Mid(txt, I, 1))
                If ((TextChar >= 32) And (TextChar <= 64)) Or ((TextChar >= 65) And (TextChar <= 96)) Or ((TextChar >= 97) And (TextChar <= 126)) Then
                Else
                    TextBox_out2.Text = Microsoft.VisualBasic.Left(TextBox_out2.Text, I - 1)
                End If
            End If
        Next
        If Len(TextBox_out2.Text) > 10 Then TextBox_out2.Text = Microsoft.VisualBasic.Left(TextBox_out2.Text, 10)
    End Sub

    ''' <summary>
    ''' Same filter and 10-character cap again, for the third output label.
    ''' </summary>
    Private Sub TextBox_out3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_out3.TextChanged
        Dim txt As String
        Dim I As Integer
        Dim TextChar As Integer
        txt = TextBox_out3.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Len(txt) <> 0 Then
                TextChar = Asc(Mid(txt, I, 1))
                If ((TextChar >= 32) And (TextChar <= 64)) Or ((TextChar >= 65) And (TextChar <= 96)) Or ((TextChar >= 97) And (TextChar <= 126)) Then
                Else
                    TextBox_out3.Text = Microsoft.VisualBasic.Left(TextBox_out3.Text, I - 1)
                End If
            End If
        Next
        If Len(TextBox_out3.Text) > 10 Then TextBox_out3.Text = Microsoft.VisualBasic.Left(TextBox_out3.Text, 10)
    End Sub

    ''' <summary>
    ''' Selection 3 swaps the delay choice for the two text boxes. Every other index shows the delay
    ''' choice and hides both boxes; their text is kept, not cleared.
    ''' </summary>
    Private Sub ComboBox_vx3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_vx3.SelectedIndexChanged
        If ComboBox_vx3.SelectedIndex = 3 Then
            ComboBox_vx3_delay.Visible = False
            TextBox_i3_ok.Visible = True
            TextBox_i3_no.Visible = True
        Else
            ComboBox_vx3_delay.Visible = True
            TextBox_i3_ok.Visible = False
            TextBox_i3_no.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same printable-character filter as the output labels, with a cap of 14 characters instead of
    ''' 10.
    ''' </summary>
    Private Sub TextBox_i3_no_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_i3_no.TextChanged
        Dim txt As String
        Dim I As Integer
        Dim TextChar As Integer
        txt = TextBox_i3_no.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Len(txt) <> 0 Then
                TextChar = Asc(Mid(txt, I, 1))
                If ((TextChar >= 32) And (TextChar <= 64)) Or ((TextChar >= 65) And (TextChar <= 96)) Or ((TextChar >= 97) And (TextChar <= 126)) Then
                Else
                    TextBox_i3_no.Text = Microsoft.VisualBasic.Left(TextBox_i3_no.Text, I - 1)
                End If
            End If
        Next
        If Len(TextBox_i3_no.Text) > 14 Then TextBox_i3_no.Text = Microsoft.VisualBasic.Left(TextBox_i3_no.Text, 14)
    End Sub

    ''' <summary>
    ''' Same filter again, used for the companion box shown with it when selection 3 is chosen.
    ''' </summary>
    Private Sub TextBox_i3_ok_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_i3_ok.TextChanged
        Dim txt As String
        Dim I As Integer
        Dim TextChar As Integer
        txt = TextBox_i3_ok.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Len(txt) <> 0 Then
                TextChar = Asc(Mid(txt, I, 1))
                If ((TextChar >= 32) And (TextChar <= 64)) Or ((TextChar >= 65) And (TextChar <= 96)) Or ((TextChar >= 97) And (TextChar <= 126)) Then
                Else
                    TextBox_i3_ok.Text = Microsoft.VisualBasic.Left(TextBox_i3_ok.Text, I - 1)
                End If
            End If
        Next
        ' Capped at 19 characters.
        If Len(TextBox_i3_ok.Text) > 19 Then TextBox_i3_ok.Text = Microsoft.VisualBasic.Left(TextBox_i3_ok.Text, 19)
    End Sub

    ''' <summary>
    ''' Accepts a signed whole number from -55 to 125. A "+" or "-" is allowed only as the first
    ''' character, and any other non-digit cuts the entry before it, so "1-2" becomes "1". A bad
    ''' first character sets the text to -99.
    ''' </summary>
    Private Sub TextBox_Tn_Radio5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tn_Radio5.TextChanged
        Dim txt As String
        Dim I As Integer
        txt = TextBox_Tn_Radio5.Text
        If txt = "" Then Exit Sub
        For I = 1 To Len(txt)
            If Mid(txt, I, 1) <> "0" And Mid(txt, I, 1) <> "1" And Mid(txt, I, 1) <> "2" And Mid(txt, I, 1) <> "3" And Mid(txt, I, 1) <> "4" And Mid(txt, I, 1) <> "5" And Mid(txt, I, 1) <> "6" And Mid(txt, I, 1) <> "7" And Mid(txt, I, 1) <> "8" And Mid(txt, I, 1) <> "9" Then
                If (Mid(txt, I, 1) = "-" Or Mid(txt, I, 1) = "+") And I = 1 Then
                Else
                    txt = Mid(txt, 1, I - 1)
                    ' Assigning the Integer -99 to the String txt converts it to the text "-99".
                    If I = 1 Then txt = -99
                    TextBox_Tn_Radio5.Text = txt
                    Exit For
                End If
            End If
        Next
        ' A lone sign or empty text is left for the user to finish; without this exit, CInt would
        ' throw on it.
        If txt = "-" Or txt = "+" Or txt = "" Then Exit Sub
        ' OrElse stops at the length test, so CInt never sees a long digit string that could
        ' overflow Integer. The length limit also rejects four-character entries, so "+125"
        ' becomes -99 while "125" and "-55" are kept. "-56" and "126" fail the range and also
        ' become -99.
        If Len(txt) > 3 OrElse CInt(txt) > 125 OrElse CInt(txt) < -55 Then TextBox_Tn_Radio5.Text = -99
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    ''' <summary>
    ''' The oxrana1 and 220V1 check boxes are enabled only while CheckBox_sms1 is checked. Their
    ''' Checked values are left as they are, so a disabled box can still be ticked.
    ''' </summary>
    Private Sub CheckBox_sms1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms1.CheckedChanged
        If CheckBox_sms1.Checked = False Then
            CheckBox_oxrana1.Enabled = False
            CheckBox_220V1.Enabled = False
        Else
            CheckBox_oxrana1.Enabled = True
            CheckBox_220V1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same enable rule for row 2; rows 3 to 8 below repeat it with their own numbered controls.
    ''' </summary>
    Private Sub CheckBox_sms2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms2.CheckedChanged
        If CheckBox_sms2.Checked = False Then
            CheckBox_oxrana2.Enabled = False
            CheckBox_220V2.Enabled = False
        Else
            CheckBox_oxrana2.Enabled = True
            CheckBox_220V2.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms3.CheckedChanged
        If CheckBox_sms3.Checked = False Then
            CheckBox_oxrana3.Enabled = False
            CheckBox_220V3.Enabled = False
        Else
            CheckBox_oxrana3.Enabled = True
            CheckBox_220V3.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms4.CheckedChanged
        If CheckBox_sms4.Checked = False Then
            CheckBox_oxrana4.Enabled = False
            CheckBox_220V4.Enabled = False
        Else
            CheckBox_oxrana4.Enabled = True
            CheckBox_220V4.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms5.CheckedChanged
        If CheckBox_sms5.Checked = False Then
            CheckBox_oxrana5.Enabled = False
            CheckBox_220V5.Enabled = False
        Else
            CheckBox_oxrana5.Enabled = True
            CheckBox_220V5.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms6.CheckedChanged
        If CheckBox_sms6.Checked = False Then
            CheckBox_oxrana6.Enabled = False
            CheckBox_220V6.Enabled = False
        Else
            CheckBox_oxrana6.Enabled = True
            CheckBox_220V6.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms7.CheckedChanged
        If CheckBox_sms7.Checked = False Then
            CheckBox_oxrana7.Enabled = False
            CheckBox_220V7.Enabled = False
        Else
            CheckBox_oxrana7.Enabled = True
            CheckBox_220V7.Enabled = True
        End If
    End Sub

    Private Sub CheckBox_sms8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_sms8.CheckedChanged
        If CheckBox_sms8.Checked = False Then
            CheckBox_oxrana8.Enabled = False
            CheckBox_220V8.Enabled = False
        Else
            CheckBox_oxrana8.Enabled = True
            CheckBox_220V8.Enabled = True
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Show opens the About form without blocking, so this form stays usable while it is open,
    ''' unlike ShowDialog, which waits for it to close.
    ''' </summary>
    Private Sub Button_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_help.Click
        About.Show()
    End Sub

End Class
