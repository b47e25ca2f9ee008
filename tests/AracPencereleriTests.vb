''' <summary>
''' Opens each tool window from the main window's menu, presses its buttons by name, and checks the
''' decimal and hex text, the preview bitmap, and the karart, temizle and tersle buttons. Every body
''' that touches a form runs through Calistir on the shared UI thread, after AnaPencere has turned
''' every grid dot off. The last test reads only resource bitmaps.
''' </summary>
Public Class AracPencereleriTests

    ''' <summary>
    ''' Searches child controls at any depth and presses the first match. A missing name throws on
    ''' the index and a control that is not a Button throws on the cast, so a renamed button fails
    ''' the test at once.
    ''' </summary>
    Private Shared Sub Bas(ByVal f As Form, ByVal ParamArray adlar() As String)
        For Each ad In adlar
            CType(f.Controls.Find(ad, True)(0), Button).PerformClick()
        Next
    End Sub

    <Fact>
    Sub DotMatrix_8x8_sutun_degerleri_karart_temizle_tersle()
        Calistir(Sub()
                     AnaPencere().DotMatrix8x8ToolStripMenuItem.PerformClick()
                     Dim d = MyProject.Forms.Form_dot_matrix
                     Bas(d, "bir0", "bir127", "iki2")
                     ' The first value gets 1 + 128 = 129 and the second gets 2. Hex is written
                     ' without zero padding, so 129 is 0x81 and 2 is 0x2.
                     Assert.Equal("129,2,0,0,0,0,0,0", d.TextBox1.Text)
                     Assert.Equal("0x81,0x2,0x0,0x0,0x0,0x0,0x0,0x0", d.TextBox2.Text)
                     d.butonkarart.PerformClick()
                     Assert.Equal("255,255,255,255,255,255,255,255", d.TextBox1.Text)
                     d.butontemizle.PerformClick()
                     Assert.Equal("0,0,0,0,0,0,0,0", d.TextBox1.Text)
                     Bas(d, "sekiz64")
                     ' With only 64 set in the last value, tersle turns each zero into 255 and the
                     ' last value into 255 − 64 = 191, which is 0xBF.
                     d.butontersle.PerformClick()
                     Assert.Equal("0xFF,0xFF,0xFF,0xFF,0xFF,0xFF,0xFF,0xBF", d.TextBox2.Text)
                     d.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub DotMatrix_8x16_sutun_degerleri_karart_temizle_tersle()
        Calistir(Sub()
                     AnaPencere().DotMatrix8x16ToolStripMenuItem.PerformClick()
                     Dim d = MyProject.Forms.Form_dotmatris_8x16
                     Bas(d, "bir0", "onalti128", "on4")
                     ' Values are listed by position, not by press order, so the 4 lands tenth and
                     ' the 128 sixteenth.
                     Assert.Equal("1,0,0,0,0,0,0,0,0,4,0,0,0,0,0,128", d.TextBox_8x16_dec.Text)
                     Assert.Equal("0x1,0x0,0x0,0x0,0x0,0x0,0x0,0x0,0x0,0x4,0x0,0x0,0x0,0x0,0x0,0x80", d.TextBox_8x16_hex.Text)
                     d.butonkarart_8x16.PerformClick()
                     Assert.Equal(String.Join(",", Enumerable.Repeat("255", 16)), d.TextBox_8x16_dec.Text)
                     d.butontemizle_8x16.PerformClick()
                     Assert.Equal(String.Join(",", Enumerable.Repeat("0", 16)), d.TextBox_8x16_dec.Text)
                     Bas(d, "bir2")
                     d.butontersle_8x16.PerformClick()
                     ' Tersle after a 2 in the first value gives 255 − 2 = 253 there and 255 in
                     ' the other fifteen.
                     Assert.Equal("253," & String.Join(",", Enumerable.Repeat("255", 15)), d.TextBox_8x16_dec.Text)
                     d.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub GLCD_karakter_degerleri_onizleme_karart_temizle_tersle()
        Calistir(Sub()
                     AnaPencere().GlcdKarakterToolStripMenuItem.PerformClick()
                     Dim g = MyProject.Forms.Form_glcd_karakter
                     Bas(g, "bir0", "bes6")
                     ' There are five values and karart gives 127, so each value holds seven dots.
                     ' The two presses leave 1 in the first value and 64 in the fifth.
                     Assert.Equal("1,0,0,0,64", g.TextBoxdec.Text)
                     Assert.Equal("0x1,0x0,0x0,0x0,0x40", g.TextBoxhex.Text)
                     ' Pixel (17, 23) of the second preview buffer is black while dots are on, and
                     ' temizle returns it to the grid's blank green.
                     Assert.Equal(Color.Black.ToArgb(), Module_onizleme.m_BufferBitmap2.GetPixel(17, 23).ToArgb())
                     g.butonkarart.PerformClick()
                     Assert.Equal("127,127,127,127,127", g.TextBoxdec.Text)
                     g.butontemizle.PerformClick()
                     Assert.Equal("0,0,0,0,0", g.TextBoxdec.Text)
                     Assert.Equal(Color.FromArgb(140, 189, 90).ToArgb(), Module_onizleme.m_BufferBitmap2.GetPixel(17, 23).ToArgb())
                     Bas(g, "uc3")
                     g.butontersle.PerformClick()
                     ' The third value held 8 after uc3, so inverting seven bits gives 127 − 8 =
                     ' 119.
                     Assert.Equal("127,127,119,127,127", g.TextBoxdec.Text)
                     g.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub GLCD_kod_ureteci_her_ekle_cagrisini_ekler_temizle_girisleri_bosaltir()
        Calistir(Sub()
                     AnaPencere().GlcdKodToolStripMenuItem.PerformClick()
                     Dim k = MyProject.Forms.Form_ccsc_glcd_code_gen
                     ' Each tab is selected before its fields are filled and its add button is
                     ' pressed, so that button is on the page being shown.
                     k.TabControl1.SelectedIndex = 0
                     k.TextBox_pixel_x.Text = "3" : k.TextBox_pixel_y.Text = "4"
                     k.Button_pixel_ekle.PerformClick()
                     k.TabControl1.SelectedIndex = 1
                     k.TextBox_line_x1.Text = "0" : k.TextBox_line_y1.Text = "1" : k.TextBox_line_x2.Text = "2" : k.TextBox_line_y2.Text = "3"
                     k.Button_line_ekle.PerformClick()
                     k.TabControl1.SelectedIndex = 2
                     k.TextBox_rect_x1.Text = "5" : k.TextBox_rect_y1.Text = "6" : k.TextBox_rect_x2.Text = "7" : k.TextBox_rect_y2.Text = "8"
                     k.NumericUpDown_rect_fill.Value = 1
                     k.Button_rect_ekle.PerformClick()
                     k.TabControl1.SelectedIndex = 3
                     k.TextBox_bar_x1.Text = "1" : k.TextBox_bar_y1.Text = "2" : k.TextBox_bar_x2.Text = "3" : k.TextBox_bar_y2.Text = "4"
                     k.NumericUpDown_bar_width.Value = 5
                     k.Button_bar_ekle.PerformClick()
                     k.TabControl1.SelectedIndex = 4
                     k.TextBox_circle_x.Text = "30" : k.TextBox_circle_y.Text = "20"
                     k.NumericUpDown_circle_radius.Value = 9
                     k.Button_circle_ekle.PerformClick()
                     k.TabControl1.SelectedIndex = 5
                     k.TextBox_text57_x.Text = "0" : k.TextBox_text57_y.Text = "9" : k.TextBox_text57_text.Text = "yazi"
                     k.NumericUpDown_text57_size.Value = 2
                     k.Button_text57_ekle.PerformClick()
                     ' Each add prepends a new line, so the text starts with one. The text
                     ' argument is inserted as typed, without quotes, and every call ends with 1.
                     Assert.Equal(vbNewLine & "glcd_pixel(3,4,1);" & vbNewLine & "glcd_line(0,1,2,3,1);" & vbNewLine &
                                  "glcd_rect(5,6,7,8,1,1);" & vbNewLine & "glcd_bar(1,2,3,4,5,1);" & vbNewLine &
                                  "glcd_circle(30,20,9,0,1);" & vbNewLine & "glcd_text57(0,9,yazi,2,1);", k.TextBox_kodlar.Text)
                     k.Button_text57_tmzle.PerformClick()
                     ' Joining the three fields checks in one assertion that all are empty; the
                     ' size box must also drop back to 1.
                     Assert.Equal("", k.TextBox_text57_text.Text & k.TextBox_text57_x.Text & k.TextBox_text57_y.Text)
                     Assert.Equal(1D, k.NumericUpDown_text57_size.Value)
                     k.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Hakkinda_bilgisayarin_adini_gosterir()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     f.HakkindaToolStripMenuItem.PerformClick()
                     ' The about window's second label must show this machine's name.
                     Assert.Equal(Environment.MachineName, MyProject.Forms.Form_hakkinda.Label2.Text)
                     MyProject.Forms.Form_hakkinda.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Yanan_ve_sonuk_nokta_resimleri_yuklenir_ve_farklidir()
        ' No form is touched here, so the test does not go through Calistir. Each lit and unlit
        ' image pair must differ at an inner pixel.
        Dim yanan = LCDKarakterMatik.My.Resources.Resources.dotaktif
        Dim sonuk = LCDKarakterMatik.My.Resources.Resources.dotpasif
        Assert.NotEqual(yanan.GetPixel(12, 12), sonuk.GetPixel(12, 12))
        Assert.NotEqual(LCDKarakterMatik.My.Resources.Resources.dotaktif10.GetPixel(5, 5), LCDKarakterMatik.My.Resources.Resources.dotpasif10.GetPixel(5, 5))
    End Sub
End Class
