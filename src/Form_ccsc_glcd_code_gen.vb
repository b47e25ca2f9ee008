''' <summary>
''' Builds lines of graphic LCD drawing code from the form's inputs: glcd_pixel, glcd_line,
''' glcd_rect, glcd_bar, glcd_circle and glcd_text57 calls. For each shape there are three buttons.
''' One appends the call to the TextBox_kodlar code box, one resets that shape's inputs to defaults,
''' and one puts the single call on the clipboard and starts Timer1. Timer1 then shows and hides the
''' picture box of the current tab. The code box can be copied whole, cleared after a confirmation,
''' or written to a .txt file. Text box values go into the output exactly as typed.
''' </summary>
Public Class Form_ccsc_glcd_code_gen

    Private Sub Form_ccsc_glcd_code_gen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When this form closes, the main form Form1 is put back into the normal window state.
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub

    Private Sub Form_ccsc_glcd_code_gen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "Code Generator"

#Region "buttonlar"

    ' --------------------------------- Ekleme Butonları --->
    Private Sub Button_pixel_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pixel_ekle.Click
        Dim x As String = TextBox_pixel_x.Text
        Dim y As String = TextBox_pixel_y.Text
        ' Both coordinates are taken as raw strings and the spinner value is converted by
        ' concatenation. For example, x "10", y "20" and color 1 give "glcd_pixel(10,20,1);".
        Dim sonuc As String = "glcd_pixel(" & x & "," & y & "," & NumericUpDown_pixel_color.Value & ");"
        ' A new line is added before each call, so the first call added to an empty box sits below
        ' one blank line.
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    Private Sub Button_line_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_line_ekle.Click
        Dim x1 As String = TextBox_line_x1.Text
        Dim y1 As String = TextBox_line_y1.Text
        Dim x2 As String = TextBox_line_x2.Text
        Dim y2 As String = TextBox_line_y2.Text
        ' The argument order is x1, y1, x2, y2, then color. For example, 0, 0, 127, 63 and color 1
        ' give "glcd_line(0,0,127,63,1);".
        Dim sonuc As String = "glcd_line(" & x1 & "," & y1 & "," & x2 & "," & y2 & "," & NumericUpDown_line_color.Value & ");"
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    Private Sub Button_rect_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_rect_ekle.Click
        Dim rect_koordinatlar As String = TextBox_rect_x1.Text & "," & TextBox_rect_y1.Text & "," & TextBox_rect_x2.Text & "," & TextBox_rect_y2.Text
        ' The fill value comes before the color. For example, corners 5,5 and 50,30 with fill 1
        ' and color 1 give "glcd_rect(5,5,50,30,1,1);".
        Dim sonuc As String = "glcd_rect(" & rect_koordinatlar & "," & NumericUpDown_rect_fill.Value & "," & NumericUpDown_rect_color.Value & ");"
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    Private Sub Button_bar_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_bar_ekle.Click
        Dim bar_koordinatlar As String = TextBox_bar_x1.Text & "," & TextBox_bar_y1.Text & "," & TextBox_bar_x2.Text & "," & TextBox_bar_y2.Text
        ' Same layout as the rectangle, but the third-to-last value is the bar width, not a fill
        ' flag.
        Dim sonuc As String = "glcd_bar(" & bar_koordinatlar & "," & NumericUpDown_bar_width.Value & "," & NumericUpDown_bar_color.Value & ");"
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    Private Sub Button_circle_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_circle_ekle.Click
        Dim daire_koordinatlar As String = TextBox_circle_x.Text & "," & TextBox_circle_y.Text
        ' Only the center comes from text boxes. The radius, fill and color come from spinners, so
        ' "glcd_circle(64,32,10,0,1);" is built from center 64,32, radius 10, fill 0 and color 1.
        Dim sonuc As String = "glcd_circle(" & daire_koordinatlar & "," & NumericUpDown_circle_radius.Value & "," & NumericUpDown_circle_fill.Value & "," & NumericUpDown_circle_color.Value & ");"
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    Private Sub Button_text57_ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_text57_ekle.Click
        ' The text box content is placed between the coordinates and the size without quotes being
        ' added. Any quoting or C string syntax must be typed by the user.
        Dim text57_koordinatlar_ve_yazi As String = TextBox_text57_x.Text & "," & TextBox_text57_y.Text & "," & TextBox_text57_text.Text
        Dim sonuc As String = "glcd_text57(" & text57_koordinatlar_ve_yazi & "," & NumericUpDown_text57_size.Value & "," & NumericUpDown_text57_color.Value & ");"
        TextBox_kodlar.Text = TextBox_kodlar.Text & vbNewLine & sonuc
    End Sub

    ' --------------------------------- Temizleme Butonları --->
    Private Sub Button_pixel_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pixel_tmzle.Click
        TextBox_pixel_x.Text = ""
        TextBox_pixel_y.Text = ""
        ' Clearing empties the coordinate boxes and resets color to 1. The other clear buttons
        ' follow the same pattern.
        NumericUpDown_pixel_color.Value = 1
    End Sub

    Private Sub Button_line_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_line_tmzle.Click
        TextBox_line_x1.Text = ""
        TextBox_line_x2.Text = ""
        TextBox_line_y1.Text = ""
        TextBox_line_y2.Text = ""
        NumericUpDown_line_color.Value = 1
    End Sub

    Private Sub Button_rect_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_rect_tmzle.Click
        TextBox_rect_x1.Text = ""
        TextBox_rect_x2.Text = ""
        TextBox_rect_y1.Text = ""
        TextBox_rect_y2.Text = ""
        ' Fill defaults to 0 while color stays at 1, matching the circle's reset below.
        NumericUpDown_rect_fill.Value = 0
        NumericUpDown_rect_color.Value = 1
    End Sub

    Private Sub Button_bar_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_bar_tmzle.Click
        TextBox_bar_x1.Text = ""
        TextBox_bar_x2.Text = ""
        TextBox_bar_y1.Text = ""
        TextBox_bar_y2.Text = ""
        ' Bar width resets to 1, not 0, unlike the fill flags.
        NumericUpDown_bar_width.Value = 1
        NumericUpDown_bar_color.Value = 1
    End Sub

    Private Sub Button_circle_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_circle_tmzle.Click
        TextBox_circle_x.Text = ""
        TextBox_circle_y.Text = ""
        NumericUpDown_circle_radius.Value = 1
        NumericUpDown_circle_fill.Value = 0
        NumericUpDown_circle_color.Value = 1
    End Sub

    Private Sub Button_text57_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_text57_tmzle.Click
        TextBox_text57_x.Text = ""
        TextBox_text57_y.Text = ""
        TextBox_text57_text.Text = ""
        ' The text size returns to 1 along with the color, and the text itself is emptied.
        NumericUpDown_text57_size.Value = 1
        NumericUpDown_text57_color.Value = 1
    End Sub
#End Region

#Region "Menu items"
    Private Sub Button_kodlar_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kodlar_kopyala.Click
        ' The clipboard is emptied before the Try. If the following SetText fails, the clipboard
        ' is left empty.
        Clipboard.Clear()
        Try
            ' Clipboard.SetText throws on an empty string, so copying an empty code box lands in
            ' the empty Catch. Nothing is copied and no message appears.
            Clipboard.SetText(TextBox_kodlar.Text)
            MsgBox("Kodlar Panoya Kopyalandı..", MsgBoxStyle.Information, "Bilgi..")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_kodlar_tmzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kodlar_tmzle.Click
        ' Only an explicit Yes clears the box; No or closing the prompt leaves the code intact.
        If MsgBox("Temizlemek istediğinizden emin misiniz..?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Uyarı..!") = MsgBoxResult.Yes Then
            TextBox_kodlar.Text = ""
        End If
    End Sub

    Private Sub Button_kodlar_kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kodlar_kaydet.Click
        ' The filter restricts the dialog to .txt files.
        SaveFileDialog1.Filter = "Metin Belgeleri (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' This uses the legacy Visual Basic file functions with file number 1. OpenMode.Output
            ' creates the file or overwrites an existing one.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            ' PrintLine writes the whole code box as one block followed by a line terminator.
            PrintLine(1, TextBox_kodlar.Text)
            ' FileClose with no arguments closes every file opened through FileOpen, which
            ' releases file number 1.
            FileClose()
        End If
    End Sub

    Private Sub Button_yardim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_yardim.Click
        MsgBox("Grafik LCD ler için CCS C derleyicisi ile oluşturulan çizim kodlarını hızlı bir şekilde oluşturulması için yapıldı...", MsgBoxStyle.OkOnly, Me.Text)
    End Sub

    Private Sub Button_pixel_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_pixel_kopyala.Click
        ' The timer is started before the clipboard is filled, so the confirmation blink begins on
        ' every copy click. The snippet is rebuilt here the same way as in the matching add
        ' button, so the two must be kept in step when the format changes.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim x As String = TextBox_pixel_x.Text
        Dim y As String = TextBox_pixel_y.Text
        Dim sonuc As String = "glcd_pixel(" & x & "," & y & "," & NumericUpDown_pixel_color.Value & ");"
        Clipboard.SetText(sonuc)

    End Sub
    Private Sub Button_line_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_line_kopyala.Click
        ' Same sequence as the pixel copy: start the blink, empty the clipboard, build the call
        ' and place it there.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim x1 As String = TextBox_line_x1.Text
        Dim y1 As String = TextBox_line_y1.Text
        Dim x2 As String = TextBox_line_x2.Text
        Dim y2 As String = TextBox_line_y2.Text
        Dim sonuc As String = "glcd_line(" & x1 & "," & y1 & "," & x2 & "," & y2 & "," & NumericUpDown_line_color.Value & ");"
        Clipboard.SetText(sonuc)
    End Sub

    Private Sub Button_rect_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_rect_kopyala.Click
        ' Copies the same rectangle call the add button would append, without touching the code
        ' box.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim rect_koordinatlar As String = TextBox_rect_x1.Text & "," & TextBox_rect_y1.Text & "," & TextBox_rect_x2.Text & "," & TextBox_rect_y2.Text
        Dim sonuc As String = "glcd_rect(" & rect_koordinatlar & "," & NumericUpDown_rect_fill.Value & "," & NumericUpDown_rect_color.Value & ");"
        Clipboard.SetText(sonuc)
    End Sub

    Private Sub Button_bar_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_bar_kopyala.Click
        ' Copies the same bar call the add button would append.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim bar_koordinatlar As String = TextBox_bar_x1.Text & "," & TextBox_bar_y1.Text & "," & TextBox_bar_x2.Text & "," & TextBox_bar_y2.Text
        Dim sonuc As String = "glcd_bar(" & bar_koordinatlar & "," & NumericUpDown_bar_width.Value & "," & NumericUpDown_bar_color.Value & ");"
        Clipboard.SetText(sonuc)

    End Sub

    Private Sub Button_circle_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_circle_kopyala.Click
        ' Copies the same circle call the add button would append.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim daire_koordinatlar As String = TextBox_circle_x.Text & "," & TextBox_circle_y.Text
        Dim sonuc As String = "glcd_circle(" & daire_koordinatlar & "," & NumericUpDown_circle_radius.Value & "," & NumericUpDown_circle_fill.Value & "," & NumericUpDown_circle_color.Value & ");"
        Clipboard.SetText(sonuc)

    End Sub

    Private Sub Button_text57_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_text57_kopyala.Click
        ' Copies the same text call the add button would append, with the text still unquoted.
        Timer1.Enabled = True
        Clipboard.Clear()
        Dim text57_koordinatlar_ve_yazi As String = TextBox_text57_x.Text & "," & TextBox_text57_y.Text & "," & TextBox_text57_text.Text
        Dim sonuc As String = "glcd_text57(" & text57_koordinatlar_ve_yazi & "," & NumericUpDown_text57_size.Value & "," & NumericUpDown_text57_color.Value & ");"
        Clipboard.SetText(sonuc)

    End Sub

#Region "Kopyalandı Timer"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The selected tab chooses which picture box blinks, in the order 0 pixel, 1 line, 2 rect,
        ' 3 bar, 4 circle and 5 text57. It is the tab showing at tick time that counts, not the
        ' button that started the timer.
        Select Case TabControl1.SelectedIndex
            Case 0
                ' This works as a two-tick toggle. Starting from a hidden box, the first tick
                ' shows it and the second hides it and stops the timer, so the picture appears for
                ' one timer interval.
                If PictureBox_pixel.Visible = True Then
                    PictureBox_pixel.Visible = False
                    ' Disabling the timer here ends the cycle, so each copy click gives a single
                    ' show-and-hide rather than a continuous blink.
                    Timer1.Enabled = False : Timer1.Dispose()
                Else
                    PictureBox_pixel.Visible = True
                End If
            Case 1
                ' The same two-tick toggle is applied to the line tab's picture box.
                If PictureBox_line.Visible = True Then
                    PictureBox_line.Visible = False
                    Timer1.Enabled = False
                    Timer1.Dispose()
                Else
                    PictureBox_line.Visible = True
                End If
            Case 2
                ' The same two-tick toggle is applied to the rectangle tab's picture box.
                If PictureBox_rect.Visible = True Then
                    PictureBox_rect.Visible = False
                    Timer1.Enabled = False : Timer1.Dispose()
                Else
                    PictureBox_rect.Visible = True
                End If
            Case 3
                ' The same two-tick toggle is applied to the bar tab's picture box.
                If PictureBox_bar.Visible = True Then
                    PictureBox_bar.Visible = False
                    Timer1.Enabled = False
                    Timer1.Dispose()
                Else
                    PictureBox_bar.Visible = True
                End If
            Case 4
                ' The same two-tick toggle is applied to the circle tab's picture box.
                If PictureBox_circle.Visible = True Then
                    PictureBox_circle.Visible = False
                    Timer1.Enabled = False
                    Timer1.Dispose()
                Else
                    PictureBox_circle.Visible = True
                End If
            Case 5
                ' The same two-tick toggle is applied to the text tab's picture box. Any other tab
                ' index matches no case, so the timer keeps ticking without changing anything.
                If PictureBox_text57.Visible = True Then
                    PictureBox_text57.Visible = False
                    Timer1.Enabled = False
                    Timer1.Dispose()
                Else
                    PictureBox_text57.Visible = True
                End If
        End Select
    End Sub
#End Region

#End Region

#End Region
End Class
