''' <summary>
''' Checks the octal or decimal text box against the largest value that the selected bit width (4,
''' 8, 16 or 32) can hold. When the value is too large, each routine shows a message and sets the
''' form's oct_max_hata or dec_max_hata to 1. It leaves the flag unchanged otherwise, so the form
''' reads the flag after the call. Octal text is parsed as a decimal number, so each limit is
''' written as its octal digits.
''' </summary>
Module Module_bit_max_sayi
    Sub oct_max_sayisi()

        If (Form_bodh_ceviri.RadioButton_4bit.Checked = True) Then

            ' For example, octal 17 is 15, the 4-bit maximum. The text "20" parses to 20 and is
            ' rejected.
            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_octal.Text)) > 17 Then

                MsgBox("4 Bit 'te Maximum Octal değeri: 17")
                Form_bodh_ceviri.oct_max_hata = 1
                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_8bit.Checked = True) Then

            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_octal.Text)) > 377 Then

                MsgBox("8 Bit 'te Maximum Octal değeri: 377")
                Form_bodh_ceviri.oct_max_hata = 1
                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_16bit.Checked = True) Then

            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_octal.Text)) > 177777 Then

                MsgBox("16 Bit 'te Maximum Octal değeri: 177777")
                Form_bodh_ceviri.oct_max_hata = 1
                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_32bit.Checked = True) Then

            ' Int64 is needed because 37777777777 is beyond the Int32 range.
            If (Convert.ToInt64(Form_bodh_ceviri.TextBox_octal.Text)) > 37777777777 Then

                MsgBox("32 Bit 'te Maximum Octal değeri: 37777777777")
                Form_bodh_ceviri.oct_max_hata = 1

            End If

        End If

    End Sub
    ''' <summary>
    ''' Follows the same pattern for decimal text. Exit Sub stops after the first failed check, so
    ''' only one message shows.
    ''' </summary>
    Sub dec_max_sayisi()

        If (Form_bodh_ceviri.RadioButton_4bit.Checked = True) Then

            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_decimal.Text)) > 15 Then

                MsgBox("4 Bit 'te Maximum Decimal değeri: 15")

                Form_bodh_ceviri.dec_max_hata = 1

                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_8bit.Checked = True) Then

            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_decimal.Text)) > 255 Then

                MsgBox("8 Bit 'te Maximum Decimal değeri: 255")
                Form_bodh_ceviri.dec_max_hata = 1
                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_16bit.Checked = True) Then

            If (Convert.ToInt32(Form_bodh_ceviri.TextBox_decimal.Text)) > 65535 Then

                MsgBox("16 Bit 'te Maximum Decimal değeri: 65535")
                Form_bodh_ceviri.dec_max_hata = 1
                Exit Sub

            End If
        End If

        If (Form_bodh_ceviri.RadioButton_32bit.Checked = True) Then

            ' 4294967295 is above Int32's maximum, so this branch also parses as Int64.
            If (Convert.ToInt64(Form_bodh_ceviri.TextBox_decimal.Text)) > 4294967295 Then

                MsgBox("32 Bit 'te Maximum Decimal değeri: 4294967295")
                Form_bodh_ceviri.dec_max_hata = 1

            End If

        End If


    End Sub


End Module
