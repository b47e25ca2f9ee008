''' <summary>
''' Converts a number typed into one of four boxes (binary, octal, decimal, hexadecimal) into the
''' other three bases. A second group of radio buttons picks a bit width, which sets each box's
''' maximum length. The base radio buttons make only the source box editable. Button_Convert_Click
''' runs from the button or from Enter in any box, and it reads the source from whichever base
''' button is checked. Any source other than decimal is first parsed into TextBox_decimal by
''' decimalceviri, and the other outputs are then built from that decimal text, so the decimal box
''' must be filled before binceviri, octalceviri or hexceviri run.
''' </summary>
Public Class Form_bodh_ceviri

    ''' <summary>
    ''' Base of the box that decimalceviri parses: 2, 8 or 16, set by Button_Convert_Click just
    ''' before each call; any other value leaves the decimal box unchanged.
    ''' </summary>
    Private decimalgelenbox As Byte
    ''' <summary>
    ''' Button_Convert_Click checks these for 1 after calling oct_max_sayisi or dec_max_sayisi, and
    ''' resets them to 0 before stopping so one failure does not block the next click.
    ''' </summary>
    Friend oct_max_hata As Byte = 0
    Friend dec_max_hata As Byte = 0

    ''' <summary>
    ''' Builds the binary text by repeated division by 2. Each remainder is appended, so digits come
    ''' out least significant first and are reversed at the end: for 6 the remainders give "011",
    ''' which reverses to "110".
    ''' </summary>
    Sub binceviri()
        Dim binarydeger As String = ""
        Dim no As Long
        ' The text is converted to Long implicitly, so the decimal box must already hold digits.
        no = TextBox_decimal.Text
        ' Do...Loop Until tests after the body, so an input of 0 still yields one digit, "0".
        Do
            binarydeger = binarydeger & (no Mod 2)
            no = no \ 2
        Loop Until no = 0
        binarydeger = StrReverse(binarydeger)

        TextBox_binary.Text = binarydeger
    End Sub

    ''' <summary>
    ''' Oct and Hex both read the decimal box, not the source box, so they rely on decimalceviri
    ''' having run first for non-decimal sources.
    ''' </summary>
    Sub octalceviri()
        TextBox_octal.Text = Oct(TextBox_decimal.Text)
    End Sub

    Sub decimalceviri()
        ' With 32 bits chosen, parsing into Int64 keeps the top values positive:
        ' "11111111111111111111111111111111" gives 4294967295, while Convert.ToInt32 reads the
        ' same 32 bits as -1. Narrower widths fit in Int32.
        If RadioButton_32bit.Checked = True Then
            If decimalgelenbox = 2 Then
                TextBox_decimal.Text = Convert.ToInt64(TextBox_binary.Text, 2)
            ElseIf decimalgelenbox = 8 Then
                TextBox_decimal.Text = Convert.ToInt64(TextBox_octal.Text, 8)
            ElseIf decimalgelenbox = 16 Then
                TextBox_decimal.Text = Convert.ToInt64(TextBox_hexadecimal.Text, 16)
            End If
        Else
            If decimalgelenbox = 2 Then
                TextBox_decimal.Text = Convert.ToInt32(TextBox_binary.Text, 2)
            ElseIf decimalgelenbox = 8 Then
                TextBox_decimal.Text = Convert.ToInt32(TextBox_octal.Text, 8)
            ElseIf decimalgelenbox = 16 Then
                TextBox_decimal.Text = Convert.ToInt32(TextBox_hexadecimal.Text, 16)
            End If
        End If
    End Sub

    Sub hexceviri()
        TextBox_hexadecimal.Text = Hex(TextBox_decimal.Text)
    End Sub

    Private Sub TextBox_binary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_binary.KeyPress
        ' Later checks override this one, so backspace and Enter pass even though they
        ' are not '0' or '1'.
        If Asc(e.KeyChar) <> 48 And Asc(e.KeyChar) <> 49 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = False
            ' Enter runs the conversion directly; the handler does not use its sender or args, so
            ' Nothing is passed for both.
            Button_Convert_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Backspace and Enter are handled first and exit, so the range test below only sees other
    ''' keys; codes 48 to 57 are '0' to '9'.
    ''' </summary>
    Private Sub TextBox_decimal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_decimal.KeyPress
        If Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
            Exit Sub
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = False
            Button_Convert_Click(Nothing, Nothing)
            Exit Sub
        End If

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    Private Sub TextBox_octal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_octal.KeyPress
        ' Codes 48 to 55 are '0' to '7', the octal digits; the later checks let backspace and
        ' Enter through.
        If Asc(e.KeyChar) <> 48 And Asc(e.KeyChar) <> 49 And Asc(e.KeyChar) <> 50 And Asc(e.KeyChar) <> 51 And Asc(e.KeyChar) <> 52 And Asc(e.KeyChar) <> 53 _
        And Asc(e.KeyChar) <> 54 And Asc(e.KeyChar) <> 55 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = False
            Button_Convert_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub TextBox_hexadecimal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_hexadecimal.KeyPress
        ' Letters A to F in either case and backspace are accepted at once, Enter converts, and
        ' anything else passes only if it is a digit 0 to 9.
        If e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = "E" Or e.KeyChar = "F" Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Or e.KeyChar = "e" Or e.KeyChar = "f" Or Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
            Exit Sub
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = False
            Button_Convert_Click(Nothing, Nothing)
            Exit Sub
        End If

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' An empty source box blanks all four boxes. Otherwise the source is parsed to decimal (unless
    ''' it is already decimal), and the remaining boxes are filled from the decimal text.
    ''' </summary>
    Friend Sub Button_Convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Convert.Click
        If RadioButton_bin.Checked = True Then
            If TextBox_binary.Text = "" Then
                TextBox_binary.Text = ""
                TextBox_octal.Text = ""
                TextBox_decimal.Text = ""
                TextBox_hexadecimal.Text = ""

            Else
                ' binary_sifirekle runs on the typed binary before it is parsed.
                binary_sifirekle()
                decimalgelenbox = 2
                ' This must come before octalceviri and hexceviri, which read TextBox_decimal.
                decimalceviri()
                octalceviri()
                hexceviri()
            End If
        ElseIf RadioButton_oct.Checked = True Then
            If TextBox_octal.Text = "" Then
                TextBox_binary.Text = ""
                TextBox_octal.Text = ""
                TextBox_decimal.Text = ""
                TextBox_hexadecimal.Text = ""

            Else
                oct_max_sayisi()
                ' For a flagged octal value the conversion stops with the octal text selected for
                ' retyping, and the other boxes keep their earlier contents.
                If oct_max_hata = 1 Then
                    oct_max_hata = 0
                    TextBox_octal.SelectAll()
                    TextBox_octal.Focus()
                    Exit Sub
                End If
                decimalgelenbox = 8
                decimalceviri()
                ' binceviri overwrites the binary box, so binary_sifirekle is called after it to
                ' act on the new digits.
                binceviri()
                binary_sifirekle()
                hexceviri()
            End If
        ElseIf RadioButton_dec.Checked = True Then
            If TextBox_decimal.Text = "" Then
                TextBox_binary.Text = ""
                TextBox_octal.Text = ""
                TextBox_decimal.Text = ""
                TextBox_hexadecimal.Text = ""
            Else
                ' No decimalceviri here, because the decimal box is itself the source.
                dec_max_sayisi()
                If dec_max_hata = 1 Then
                    dec_max_hata = 0
                    TextBox_decimal.SelectAll()
                    TextBox_decimal.Focus()
                Else
                    binceviri()
                    binary_sifirekle()
                    octalceviri()
                    hexceviri()
                End If

            End If
        ElseIf RadioButton_hex.Checked = True Then
            If TextBox_hexadecimal.Text = "" Then
                TextBox_binary.Text = ""
                TextBox_octal.Text = ""
                TextBox_decimal.Text = ""
                TextBox_hexadecimal.Text = ""
            Else
                ' decimalceviri then reads the hex text in base 16; for example, "FF" gives 255.
                decimalgelenbox = 16
                decimalceviri()
                binceviri()
                binary_sifirekle()
                octalceviri()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On close, Form1's window is set back to Normal and this form is disposed.
    ''' </summary>
    Private Sub Form_bodh_ceviri_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When their state changes, checking RadioButton_bin and RadioButton_8bit raises their
    ''' CheckedChanged handlers. That makes only the binary box editable and fills the boxes with
    ''' zeros, and the convert call then derives the other boxes from "00000000".
    ''' </summary>
    Private Sub Form_bodh_ceviri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton_bin.Checked = True
        RadioButton_8bit.Checked = True
        Button_Convert_Click(Nothing, Nothing)
    End Sub

    Private Sub RadioButton_bin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_bin.CheckedChanged
        ' Only the source box is editable.
        TextBox_binary.ReadOnly = False
        TextBox_octal.ReadOnly = True
        TextBox_decimal.ReadOnly = True
        TextBox_hexadecimal.ReadOnly = True
    End Sub

    Private Sub RadioButton_oct_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_oct.CheckedChanged
        TextBox_binary.ReadOnly = True
        TextBox_octal.ReadOnly = False
        TextBox_decimal.ReadOnly = True
        TextBox_hexadecimal.ReadOnly = True
    End Sub

    Private Sub RadioButton_dec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_dec.CheckedChanged
        TextBox_binary.ReadOnly = True
        TextBox_octal.ReadOnly = True
        TextBox_decimal.ReadOnly = False
        TextBox_hexadecimal.ReadOnly = True
    End Sub

    Private Sub RadioButton_hex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_hex.CheckedChanged
        TextBox_binary.ReadOnly = True
        TextBox_octal.ReadOnly = True
        TextBox_decimal.ReadOnly = True
        TextBox_hexadecimal.ReadOnly = False
    End Sub

    ''' <summary>
    ''' MaxLength follows the largest 4-bit value, 15: "1111", octal "17", decimal "15", hex "F".
    ''' The boxes are reset to zero but not reconverted.
    ''' </summary>
    Private Sub RadioButton_4bit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_4bit.CheckedChanged
        TextBox_binary.MaxLength = 4
        TextBox_octal.MaxLength = 2
        TextBox_decimal.MaxLength = 2
        TextBox_hexadecimal.MaxLength = 1
        TextBox_binary.Text = "0000"
        TextBox_octal.Text = "0"
        TextBox_decimal.Text = "0"
        TextBox_hexadecimal.Text = "0"
    End Sub

    ''' <summary>
    ''' The largest 8-bit value, 255, is "11111111", octal "377" and hex "FF".
    ''' </summary>
    Private Sub RadioButton_8bit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_8bit.CheckedChanged
        TextBox_binary.MaxLength = 8
        TextBox_octal.MaxLength = 3
        TextBox_decimal.MaxLength = 3
        TextBox_hexadecimal.MaxLength = 2
        TextBox_binary.Text = "00000000"
        TextBox_octal.Text = "0"
        TextBox_decimal.Text = "0"
        TextBox_hexadecimal.Text = "0"
    End Sub

    ''' <summary>
    ''' The largest 16-bit value, 65535, is octal "177777" (6 digits) and hex "FFFF".
    ''' </summary>
    Private Sub RadioButton_16bit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_16bit.CheckedChanged
        TextBox_binary.MaxLength = 16
        TextBox_octal.MaxLength = 6
        TextBox_decimal.MaxLength = 5
        TextBox_hexadecimal.MaxLength = 4
        TextBox_binary.Text = "0000000000000000"
        TextBox_octal.Text = "0"
        TextBox_decimal.Text = "0"
        TextBox_hexadecimal.Text = "0"
    End Sub

    ''' <summary>
    ''' The largest 32-bit value, 4294967295, has 10 decimal digits, 11 octal digits ("37777777777")
    ''' and 8 hex digits.
    ''' </summary>
    Private Sub RadioButton_32bit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_32bit.CheckedChanged
        TextBox_binary.MaxLength = 32
        TextBox_octal.MaxLength = 11
        TextBox_decimal.MaxLength = 10
        TextBox_hexadecimal.MaxLength = 8
        TextBox_binary.Text = "00000000000000000000000000000000"
        TextBox_octal.Text = "0"
        TextBox_decimal.Text = "0"
        TextBox_hexadecimal.Text = "0"
    End Sub

    ''' <summary>
    ''' ShowDialog blocks this form until the opened form is closed.
    ''' </summary>
    Private Sub BinaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BinaryToolStripMenuItem.Click
        Form_bodh_binary_4e_ayir.ShowDialog()
    End Sub

    Private Sub BitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitToolStripMenuItem.Click
        Form_bodh_maxsayilaryardim.ShowDialog()
    End Sub

    Private Sub TextBox_binary_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_binary.TextChanged

    End Sub
End Class
