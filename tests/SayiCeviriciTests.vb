''' <summary>
''' Drives the number converter form through the main window's menu by choosing a bit width and a
''' source base, then checks the four base boxes after Convert. Every test calls Cevirici for setup
''' inside Calistir. Tests that expect a dialog register a DiyalogaCevap handler before the click
''' that raises it, and that handler both inspects and closes the dialog. Each test closes the form
''' at its end, so the next test opens it again.
''' </summary>
Public Class SayiCeviriciTests

    ''' <summary>
    ''' Opens the converter from the main window and ticks the width button named
    ''' RadioButton_&lt;bit&gt;bit inside GroupBox1, so bit must be a width the form offers, such as
    ''' 8, 16 or 32.
    ''' </summary>
    Private Shared Function Cevirici(ByVal bit As String) As Form_bodh_ceviri
        AnaPencere().SayiCeviriciToolStripMenuItem.PerformClick()
        Dim c = MyProject.Forms.Form_bodh_ceviri
        CType(c.GroupBox1.Controls("RadioButton_" & bit & "bit"), RadioButton).Checked = True
        Return c
    End Function

    ''' <summary>
    ''' Each row gives the source base, the width, the input and the four expected outputs; for
    ''' example dec 200 at 8 bits is 128+64+8, so binary 11001000, octal 310 (3×64+1×8) and hex C8,
    ''' with binary padded to the full width.
    ''' </summary>
    <Theory>
    <InlineData("bin", "8", "101", "00000101", "5", "5", "5")>
    <InlineData("oct", "16", "177777", "1111111111111111", "177777", "65535", "FFFF")>
    <InlineData("dec", "8", "200", "11001000", "310", "200", "C8")>
    <InlineData("hex", "32", "FFFFFFFF", "11111111111111111111111111111111", "37777777777", "4294967295", "FFFFFFFF")>
    Sub Her_tabandan_diger_uc_tabana_cevirir(ByVal kaynak As String, ByVal bit As String, ByVal giris As String, ByVal ikili As String, ByVal sekizli As String, ByVal onlu As String, ByVal onaltili As String)
        Calistir(Sub()
                     Dim c = Cevirici(bit)
                     CType(c.Controls("RadioButton_" & kaynak), RadioButton).Checked = True
                     ' Maps the source key to its text box name and also searches nested controls,
                     ' taking the first match.
                     Dim kutu As TextBox = c.Controls.Find(New Dictionary(Of String, String) From {{"bin", "TextBox_binary"}, {"oct", "TextBox_octal"}, {"dec", "TextBox_decimal"}, {"hex", "TextBox_hexadecimal"}}(kaynak), True)(0)
                     kutu.Text = giris
                     c.Button_Convert.PerformClick()
                     Assert.Equal({ikili, sekizli, onlu, onaltili}, {c.TextBox_binary.Text, c.TextBox_octal.Text, c.TextBox_decimal.Text, c.TextBox_hexadecimal.Text})
                     c.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Sinirin_ustundeki_deger_uyari_verir_ve_cevirmez()
        ' At 8 bits the limit is 255, so decimal 300 and octal 400 (256) each raise exactly one
        ' warning; after a rejected input the other boxes keep their earlier values, which is why
        ' octal 400 still shows decimal 300.
        Calistir(Sub()
                     Dim c = Cevirici("8")
                     Dim uyarilar As Integer = 0
                     c.RadioButton_dec.Checked = True
                     c.TextBox_decimal.Text = "300"
                     DiyalogaCevap(Sub(d)
                                       uyarilar += 1
                                       d.Close()
                                   End Sub)
                     c.Button_Convert.PerformClick()
                     Assert.Equal(1, uyarilar)
                     Assert.Equal({"00000000", "0", "300", "0"}, {c.TextBox_binary.Text, c.TextBox_octal.Text, c.TextBox_decimal.Text, c.TextBox_hexadecimal.Text})

                     c.RadioButton_oct.Checked = True
                     c.TextBox_octal.Text = "400"
                     DiyalogaCevap(Sub(d)
                                       uyarilar += 1
                                       d.Close()
                                   End Sub)
                     c.Button_Convert.PerformClick()
                     Assert.Equal(2, uyarilar)
                     Assert.Equal({"00000000", "400", "300", "0"}, {c.TextBox_binary.Text, c.TextBox_octal.Text, c.TextBox_decimal.Text, c.TextBox_hexadecimal.Text})

                     ' 377 octal is exactly 255, the 8-bit limit, so it converts to FF with no
                     ' warning.
                     c.TextBox_octal.Text = "377"
                     c.Button_Convert.PerformClick()
                     Assert.Equal({"11111111", "377", "255", "FF"}, {c.TextBox_binary.Text, c.TextBox_octal.Text, c.TextBox_decimal.Text, c.TextBox_hexadecimal.Text})
                     c.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Bos_kutu_dort_kutuyu_da_bosaltir()
        Calistir(Sub()
                     Dim c = Cevirici("16")
                     c.RadioButton_hex.Checked = True
                     c.TextBox_hexadecimal.Text = ""
                     c.Button_Convert.PerformClick()
                     Assert.Equal("", c.TextBox_binary.Text & c.TextBox_octal.Text & c.TextBox_decimal.Text & c.TextBox_hexadecimal.Text)
                     c.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Binary_sayisi_gruplara_ayrilir_tek_son_hane_kalir_bos_grup_kopyalanir()
        Calistir(Sub()
                     Dim c = Cevirici("32")
                     c.RadioButton_hex.Checked = True
                     c.TextBox_hexadecimal.Text = "AAF0"
                     c.Button_Convert.PerformClick()
                     Dim gruplar As New List(Of String)
                     Dim hata As Exception = Nothing
                     ' Inputs are the 32-digit padded result of AAF0, a 17-digit string whose
                     ' leftover last digit forms its own group, and an empty string that must give
                     ' empty groups and copy without throwing.
                     For Each giris In {c.TextBox_binary.Text, "10101010111100001", ""}
                         c.TextBox_binary.Text = giris
                         DiyalogaCevap(Sub(d)
                                           Dim a = CType(d, Form_bodh_binary_4e_ayir)
                                           ' By the expected list, the default grouping is by 4,
                                           ' RadioButton2 groups by 8 and RadioButton3 groups by
                                           ' 16.
                                           gruplar.Add(a.TextBox1.Text)
                                           a.RadioButton2.Checked = True
                                           gruplar.Add(a.TextBox1.Text)
                                           a.RadioButton3.Checked = True
                                           gruplar.Add(a.TextBox1.Text)
                                           ' A copy error is stored rather than rethrown, so the
                                           ' loop goes on and the Null check after it reports the
                                           ' error.
                                           Try
                                               a.Button_kopyala.PerformClick()
                                           Catch ex As Exception
                                               hata = ex
                                           End Try
                                           a.Button1.PerformClick()
                                       End Sub)
                         c.BinaryToolStripMenuItem.PerformClick()
                     Next
                     Assert.Equal({"0000 0000 0000 0000 1010 1010 1111 0000", "00000000 00000000 10101010 11110000", "0000000000000000 1010101011110000",
                                   "1010 1010 1111 0000 1", "10101010 11110000 1", "1010101011110000 1", "", "", ""}, gruplar)
                     Assert.Null(hata)
                     c.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Yardim_penceresi_en_buyuk_degerleri_gosterir()
        Calistir(Sub()
                     Dim c = Cevirici("8")
                     Dim yazilar As New List(Of String)
                     DiyalogaCevap(Sub(d)
                                       Dim y = CType(d, Form_bodh_maxsayilaryardim)
                                       For Each l In y.Controls.OfType(Of Label)()
                                           yazilar.Add(l.Text)
                                       Next
                                       y.Button1.PerformClick()
                                   End Sub)
                     c.BitToolStripMenuItem.PerformClick()
                     ' Each listed maximum, from the 4-bit values 1111, 17, 15 and F up to the
                     ' 32-bit FFFFFFFF, must appear as some label's text; extra labels are
                     ' allowed.
                     Assert.Subset(New HashSet(Of String)(yazilar), New HashSet(Of String) From {"1111", "17", "15", "F", "377", "255", "FF", "177777", "65535", "FFFF", "37777777777", "4294967295", "FFFFFFFF"})
                     c.Close()
                 End Sub)
    End Sub
End Class
