''' <summary>
''' Collects lines of LCD custom-character data and turns them into a C array declaration. Two radio
''' buttons choose between decimal and hexadecimal. That choice decides which text box the add, copy
''' and highlight handlers read, so they all depend on the same radio state. Added lines build up in
''' Text_son, and the second copy button wraps them in a header and a closing block. Mouse hover and
''' leave handlers colour the boxes a button acts on and restore the default control colour
''' afterwards. Closing the form puts Form1 back into its normal window state.
''' </summary>
Public Class Form_ccs_code
    Private Sub Form_ccs_code_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1 returns to its normal window state whenever this form closes, whatever state it
        ' was left in.
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub

    Private Sub Form_ccs_code_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Decimal is selected before bak runs, so the radio-dependent handlers start with a
        ' defined choice.
        Radio_dec.Checked = True
        Module_ccs_code.bak()
    End Sub

    ''' <summary>
    ''' Adds a CRLF and then the selected box's text, so the first add to an empty Text_son leaves a
    ''' leading blank line. With neither radio checked, nothing is added.
    ''' </summary>
    Sub radio_bak()
        If Radio_dec.Checked Then
            Text_son.Text = Text_son.Text & vbCrLf & Text_dec.Text
        ElseIf Radio_hex.Checked Then
            Text_son.Text = Text_son.Text & vbCrLf & Text_hex.Text
        End If
    End Sub
    Private Sub Button_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.Click
        radio_bak()
    End Sub

    Private Sub Button_temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.Click
        Text_son.Text = ""
    End Sub

    Private Sub Button_kopyala2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.Click
        Dim kodlar As String
        ' The result is a fixed header line, an opening brace, the added lines, a blank line, and
        ' then TextBox_kapanis. The header comes from this string, not from TextBox_const.
        kodlar = "const int8 lcd_custom_chars[] =" & vbCrLf & _
                        "{" & vbCrLf & _
                        Text_son.Text & vbCrLf & vbCrLf & _
                        TextBox_kapanis.Text
        Clipboard.Clear()
        Clipboard.SetText(kodlar)
    End Sub

    Private Sub Button_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.Click
        ' Clipboard.SetText raises an exception for an empty string, so this copy fails while the
        ' chosen box is empty.
        If Radio_dec.Checked Then
            Clipboard.Clear()
            Clipboard.SetText(Text_dec.Text)
        ElseIf Radio_hex.Checked Then
            Clipboard.Clear()
            Clipboard.SetText(Text_hex.Text)
        End If
    End Sub
    
    Private Sub Button_kopyala2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.MouseHover
        ' The blue highlight previews every box that makes up the copied declaration.
        TextBox_const.BackColor = Color.LightBlue
        Text_son.BackColor = Color.LightBlue
        TextBox_kapanis.BackColor = Color.LightBlue
    End Sub
    Private Sub Button_kopyala2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala2.MouseLeave
        TextBox_const.BackColor = SystemColors.Control
        Text_son.BackColor = SystemColors.Control
        TextBox_kapanis.BackColor = SystemColors.Control
    End Sub
    Private Sub Button_temizle_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.MouseHover
        Text_son.BackColor = Color.LightYellow
    End Sub
    Private Sub Button_temizle_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.MouseLeave
        Text_son.BackColor = SystemColors.Control
    End Sub
    Private Sub Button_ekle_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.MouseHover
        ' Green marks the box that the add button will append from, following the current radio
        ' choice.
        If Radio_dec.Checked Then
            Text_dec.BackColor = Color.LightGreen
        ElseIf Radio_hex.Checked Then
            Text_hex.BackColor = Color.LightGreen
        End If
    End Sub
    Private Sub Button_ekle_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ekle.MouseLeave
        If Radio_dec.Checked Then
            Text_dec.BackColor = SystemColors.Control
        ElseIf Radio_hex.Checked Then
            Text_hex.BackColor = SystemColors.Control
        End If
    End Sub
    Private Sub Button_kopyala_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseHover
        If Radio_dec.Checked Then
            Text_dec.BackColor = Color.LightBlue
        ElseIf Radio_hex.Checked Then
            Text_hex.BackColor = Color.LightBlue
        End If
    End Sub
    Private Sub Button_kopyala_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kopyala.MouseLeave
        If Radio_dec.Checked Then
            Text_dec.BackColor = SystemColors.Control
        ElseIf Radio_hex.Checked Then
            Text_hex.BackColor = SystemColors.Control
        End If
    End Sub
End Class
