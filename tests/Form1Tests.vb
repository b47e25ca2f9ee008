''' <summary>
''' Checks how presses on the main grid become row values in every code format and in the preview
''' bitmap. Also checks the MikroPascal, MikroBasic, MikroC, CCS C, assembler and PicBasic windows,
''' including their add and clear buttons.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub Nokta_satir_degerlerini_ve_kodlari_yazar_ikinci_tik_siler()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     ' Rows hold five buttons, with the leftmost worth 16. Buttons 2, 3 and 4 give
                     ' 8 + 4 + 2 = 14, Button 6 gives 16 in the second row, and Button 40 gives 1
                     ' in the last row.
                     Tikla(f, 2, 3, 4, 6, 40)
                     Assert.Equal("14,16,0,0,0,0,0,1", f.mikropbcdesimal)
                     Assert.Equal("14,16,0,0,0,0,0,1", f.picbasicdesimal)
                     Assert.Equal("$E,$10,$0,$0,$0,$0,$0,$1", f.picbasichex)
                     Assert.Equal("14,16,0,0,0,0,0,1,", f.ccscdeckodu)
                     ' The CCS C lists end with a comma; the assembler list and the $-prefixed
                     ' PicBasic list do not.
                     Assert.Equal("0xE,0x10,0x0,0x0,0x0,0x0,0x0,0x1,", f.ccschexkodu)
                     Assert.Equal("0xE,0x10,0x0,0x0,0x0,0x0,0x0,0x1", f.assembler_hex_kodu)
                     Assert.Equal(Color.Black.ToArgb(), Module_onizleme.m_BufferBitmap.GetPixel(17, 26).ToArgb())

                     ' Pressing 2 and 40 again turns them off, leaving 14 − 8 = 6 in the first row
                     ' and 0 in the last. Both checked preview pixels go back to green.
                     Tikla(f, 2, 40)
                     Assert.Equal("6,16,0,0,0,0,0,0", f.mikropbcdesimal)
                     Assert.Equal(Color.FromArgb(140, 189, 90).ToArgb(), Module_onizleme.m_BufferBitmap.GetPixel(8, 5).ToArgb())
                     Assert.Equal(Color.FromArgb(140, 189, 90).ToArgb(), Module_onizleme.m_BufferBitmap.GetPixel(17, 26).ToArgb())
                 End Sub)
    End Sub

    <Theory>
    <InlineData("MikroPascalToolStripMenuItem", "MikroPascal", "const character: array[0..7] of byte = (0,14,0,0,0,0,0,0);", "begin" & vbCrLf & "  LCD_Cmd(72);")>
    <InlineData("MikroBasicToolStripMenuItem", "MikroBasic", "const character as byte[8] = (0,14,0,0,0,0,0,0)", "    LCD_Cmd(72)" & vbCrLf)>
    <InlineData("MikroCToolStripMenuItem", "MikroC", "const char character[] = {0,14,0,0,0,0,0,0};", "    LCD_Cmd(72);")>
    Sub Mikro_kod_penceresi_karakteri_ve_ikinci_hafizayi_yazar(ByVal menu As String, ByVal dil As String, ByVal dizi As String, ByVal komut As String)
        Calistir(Sub()
                     Dim f = AnaPencere()
                     ' Buttons 7, 8 and 9 put 14 in the second row, as each language's array
                     ' shows.
                     Tikla(f, 7, 8, 9)
                     f.KodToolStripMenuItem.DropDownItems(menu).PerformClick()
                     Dim k = MyProject.Forms.Formmikropbc
                     Assert.Equal(dil, k.Label1.Text)
                     Assert.StartsWith(dizi, k.TextBox1.Text)
                     Assert.Contains("LCD_Cmd(64)", k.TextBox1.Text)
                     ' Choosing the second slot changes LCD_Cmd(64) to LCD_Cmd(72), which matches
                     ' 64 + 8 × index.
                     k.ComboBox1.SelectedIndex = 1
                     Assert.Contains(komut, k.TextBox1.Text)
                     k.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub CCS_C_penceresi_satiri_ekler_ve_temizler()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     ' Buttons 1 and 36 put 16 in the first and the last row.
                     Tikla(f, 1, 36)
                     f.CCSCToolStripMenuItem.PerformClick()
                     Dim k = MyProject.Forms.Form_ccs_code
                     Assert.Equal("16,0,0,0,0,0,0,16,", k.Text_dec.Text)
                     Assert.Equal("0x10,0x0,0x0,0x0,0x0,0x0,0x0,0x10,", k.Text_hex.Text)
                     k.Button_ekle.PerformClick()
                     k.Radio_hex.Checked = True
                     k.Button_ekle.PerformClick()
                     ' Each add prepends a line break and the text picked by the radio buttons, so
                     ' a decimal add followed by a hex add gives both lines in that order.
                     Assert.Equal(vbCrLf & k.Text_dec.Text & vbCrLf & k.Text_hex.Text, k.Text_son.Text)
                     k.Button_temizle.PerformClick()
                     Assert.Equal("", k.Text_son.Text)
                     k.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Assembler_penceresi_db_satirini_ekler_ve_temizler()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     ' The rightmost column is worth 1, so Buttons 5, 10 and 15 give 1 in the
                     ' first three rows.
                     Tikla(f, 5, 10, 15)
                     f.AssemblerToolStripMenuItem.PerformClick()
                     Dim k = MyProject.Forms.Form_assembler
                     Assert.Equal(".db 0x1,0x1,0x1,0x0,0x0,0x0,0x0,0x0", k.Text_hex.Text)
                     k.Button_ekle.PerformClick()
                     k.Button_ekle.PerformClick()
                     Assert.Equal(vbNewLine & k.Text_hex.Text & vbNewLine & k.Text_hex.Text, k.Text_son.Text)
                     k.Button_temizle.PerformClick()
                     Assert.Equal("", k.Text_son.Text)
                     k.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub PicBasic_penceresi_hafiza_ve_komutla_iki_satiri_yazar()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     Tikla(f, 6, 12, 18)
                     f.PicBasicToolStripMenuItem.PerformClick()
                     Dim p = MyProject.Forms.forumpicbasic
                     Assert.Equal("LCDOUT $FE,$40,$0,$10,$8,$4,$0,$0,$0,$0", p.TextBox1.Text)
                     Assert.Equal("LCDOUT $FE,$40,0,16,8,4,0,0,0,0", p.TextBox3.Text)
                     Assert.Equal("0", p.Label3.Text)
                     p.ComboBox1.SelectedIndex = 3
                     p.ComboBox2.SelectedIndex = 1
                     ' Slot 3 moves the address from $40 to $58, which is 0x40 + 3 × 8. The second
                     ' list switches the command word from LCDOUT to Print, and TextBox3 keeps
                     ' decimal values.
                     Assert.Equal("Print $FE,$58,$0,$10,$8,$4,$0,$0,$0,$0", p.TextBox1.Text)
                     Assert.Equal("Print $FE,$58,0,16,8,4,0,0,0,0", p.TextBox3.Text)
                     Assert.Equal("3", p.Label3.Text)
                     p.Close()
                 End Sub)
    End Sub
End Class
