' Keeps each of the form's numeric entry boxes to an allowed character set and maximum length by
' rewriting the box's Text from its own TextChanged handler. Every handler follows the same path:
' an empty box is left alone, the text is scanned left to right, and it is cut just before the
' first disallowed character. If the very first character is disallowed, a fixed default is
' substituted instead. An overlong result is then replaced by the same default. Writing Text
' raises TextChanged again, so each handler runs a second time on the corrected value; that value
' already passes both checks, so the second run changes nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "поля ввода"

    ''' <summary>
    ''' Period box: decimal digits only, at most two of them. For example, "4x7" is cut at "x" to
    ''' "4", and "x47" becomes "0".
    ''' </summary>
    Private Sub TextBox_period_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_period.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_period.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                ' Only the first bad character matters: Exit For ends the scan after the cut, so
                ' any later characters are dropped with the truncated tail rather than checked.
                If (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    ' With ssi = 1 the cut would leave an empty string, so the default is used
                    ' instead. This also keeps the length check below from running on an empty
                    ' value.
                    If ssi = 1 Then
                        ss = "0"
                    End If
                    TextBox_period.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                ' OrElse short-circuits, so CInt only sees a string of one or two digits and
                ' cannot overflow. For example, "123" has Len 3, and the box is reset to "0"
                ' rather than trimmed to "12".
                If (Len(ss) > 2) OrElse (CInt(ss) > 99) Then
                    ' The Integer 0 is implicitly converted to the string "0" when it is assigned
                    ' to Text.
                    TextBox_period.Text = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Balance box: same rule as the period box, two decimal digits at most, with "0" as the
    ''' fallback for a bad first character or excess length.
    ''' </summary>
    Private Sub TextBox_balanse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_balanse.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_balanse.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "0"
                    End If
                    TextBox_balanse.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 2) OrElse (CInt(ss) > 99) Then
                    TextBox_balanse.Text = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pin box: decimal digits only, at most four; the fallback is "1234".
    ''' </summary>
    Private Sub TextBox_pin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_pin.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_pin.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    ' A bad first character yields the fallback rather than an empty box, so once
                    ' the field has been typed into it never ends up blank through a rejected
                    ' character.
                    If ssi = 1 Then
                        ss = "1234"
                    End If
                    TextBox_pin.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                ' No numeric range check here, only length, so leading zeros such as "0007" are
                ' kept as typed. A fifth digit replaces the whole entry with the fallback, not
                ' just the extra digit.
                If (Len(ss) > 4) Then
                    TextBox_pin.Text = "1234"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ussd box: allows "*", "#" and decimal digits in any order and count up to five characters;
    ''' the fallback is "*111#".
    ''' </summary>
    Private Sub TextBox_ussd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_ussd.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_ussd.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                ' Position is not checked, so "#1*2" passes as long as each character is in the
                ' set.
                If (Mid(ss, ssi, 1) <> "*" And Mid(ss, ssi, 1) <> "#" And Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "*111#"
                    End If
                    TextBox_ussd.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 5) Then
                    TextBox_ussd.Text = "*111#"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pulse box: decimal digits only, at most five; the fallback is "00000".
    ''' </summary>
    Private Sub TextBox_pulse_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_pulse.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_pulse.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "00000"
                    End If
                    TextBox_pulse.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 5) Then
                    TextBox_pulse.Text = "00000"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tx code box: the digits 0 and 1 only, at most five; the fallback is "00000".
    ''' </summary>
    Private Sub TextBox_tx_code_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_tx_code.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_tx_code.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                ' Any digit from 2 to 9 counts as invalid too. For example, "1021" is cut at "2"
                ' to "10".
                If (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "00000"
                    End If
                    TextBox_tx_code.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 5) Then
                    TextBox_tx_code.Text = "00000"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address box 1: hexadecimal text of at most sixteen characters; the fallback is sixteen
    ''' zeros.
    ''' </summary>
    Private Sub TextBox_adres_1820_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_adres_1820_1.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_adres_1820_1.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                ' The letters are compared case-sensitively with uppercase A to F only. For
                ' example, "1F2g" becomes "1F2", and a leading lowercase "a" brings back the
                ' all-zero fallback.
                If (Mid(ss, ssi, 1) <> "A" And Mid(ss, ssi, 1) <> "B" And Mid(ss, ssi, 1) <> "C" And Mid(ss, ssi, 1) <> "D" And Mid(ss, ssi, 1) <> "E" And Mid(ss, ssi, 1) <> "F") And _
                (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "0000000000000000"
                    End If
                    TextBox_adres_1820_1.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                ' A seventeenth character replaces the whole value with the fallback, so the
                ' earlier sixteen characters are lost.
                If (Len(ss) > 16) Then
                    TextBox_adres_1820_1.Text = "0000000000000000"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address box 2 uses the same uppercase-hex, sixteen-character rule and zero fallback as
    ''' address box 1.
    ''' </summary>
    Private Sub TextBox_adres_1820_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_adres_1820_2.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_adres_1820_2.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "A" And Mid(ss, ssi, 1) <> "B" And Mid(ss, ssi, 1) <> "C" And Mid(ss, ssi, 1) <> "D" And Mid(ss, ssi, 1) <> "E" And Mid(ss, ssi, 1) <> "F") And _
                (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "0000000000000000"
                    End If
                    TextBox_adres_1820_2.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 16) Then
                    TextBox_adres_1820_2.Text = "0000000000000000"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address box 3 uses the same uppercase-hex, sixteen-character rule and zero fallback as
    ''' address box 1.
    ''' </summary>
    Private Sub TextBox_adres_1820_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_adres_1820_3.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_adres_1820_3.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "A" And Mid(ss, ssi, 1) <> "B" And Mid(ss, ssi, 1) <> "C" And Mid(ss, ssi, 1) <> "D" And Mid(ss, ssi, 1) <> "E" And Mid(ss, ssi, 1) <> "F") And _
                (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "0000000000000000"
                    End If
                    TextBox_adres_1820_3.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 16) Then
                    TextBox_adres_1820_3.Text = "0000000000000000"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address box 4 uses the same uppercase-hex, sixteen-character rule and zero fallback as
    ''' address box 1.
    ''' </summary>
    Private Sub TextBox_adres_1820_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_adres_1820_4.TextChanged
        Dim ss As String, ssi As Integer
        ss = TextBox_adres_1820_4.Text
        If ss <> "" Then
            For ssi = 1 To Len(ss)
                If (Mid(ss, ssi, 1) <> "A" And Mid(ss, ssi, 1) <> "B" And Mid(ss, ssi, 1) <> "C" And Mid(ss, ssi, 1) <> "D" And Mid(ss, ssi, 1) <> "E" And Mid(ss, ssi, 1) <> "F") And _
                (Mid(ss, ssi, 1) <> "0" And Mid(ss, ssi, 1) <> "1" And Mid(ss, ssi, 1) <> "2" And Mid(ss, ssi, 1) <> "3" And Mid(ss, ssi, 1) <> "4" And Mid(ss, ssi, 1) <> "5" And Mid(ss, ssi, 1) <> "6" And Mid(ss, ssi, 1) <> "7" And Mid(ss, ssi, 1) <> "8" And Mid(ss, ssi, 1) <> "9") Then
                    ss = Mid(ss, 1, (ssi - 1))
                    If ssi = 1 Then
                        ss = "0000000000000000"
                    End If
                    TextBox_adres_1820_4.Text = ss
                    Exit For
                End If
            Next
            If (ss <> "") Then
                If (Len(ss) > 16) Then
                    TextBox_adres_1820_4.Text = "0000000000000000"
                End If
            End If
        End If
    End Sub

#End Region


End Class
