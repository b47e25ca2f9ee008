''' <summary>
''' Checks the main window's temizle and tersle buttons, and the seven-segment window's segment
''' toggles and its digit and letter buttons.
''' </summary>
Public Class Form1DuzenTests

    <Fact>
    Sub Temizle_her_satiri_ve_onizlemeyi_bosaltir()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     Tikla(f, 1, 7, 13, 19, 25, 26, 32, 40)
                     f.Button_temizle.PerformClick()
                     Assert.Equal("0,0,0,0,0,0,0,0", f.mikropbcdesimal)
                     Assert.Equal("0x0,0x0,0x0,0x0,0x0,0x0,0x0,0x0,", f.ccschexkodu)
                     ' This is exactly the 15 by 24 box that temizlik fills from (5, 5).
                     For x As Integer = 5 To 19
                         For y As Integer = 5 To 28
                             Assert.Equal(Color.FromArgb(140, 189, 90).ToArgb(), Module_onizleme.m_BufferBitmap.GetPixel(x, y).ToArgb())
                         Next
                     Next
                     ' After clearing, one press sets 1 in the last row instead of toggling an old
                     ' dot off.
                     Tikla(f, 40)
                     Assert.Equal("0,0,0,0,0,0,0,1", f.mikropbcdesimal)
                 End Sub)
    End Sub

    <Fact>
    Sub Tersle_ciziminin_tersini_verir()
        Calistir(Sub()
                     Dim f = AnaPencere()
                     Tikla(f, 1, 38)
                     f.Button_tersle.PerformClick()
                     ' Tersle inverts five-bit rows. The first row held 16, giving 31 − 16 = 15,
                     ' and the last held 4, giving 31 − 4 = 27.
                     Assert.Equal("15,31,31,31,31,31,31,27", f.mikropbcdesimal)
                 End Sub)
    End Sub

    <Fact>
    Sub Yedi_segment_tiklama_kodu_verir_ikinci_tiklama_siler()
        Calistir(Sub()
                     AnaPencere().YediSegmentToolStripMenuItem.PerformClick()
                     Dim s = MyProject.Forms.Form2
                     s.Button_temizle.PerformClick()
                     s.Button6.PerformClick()
                     Assert.Equal("32", s.TextBox_dec.Text)
                     Assert.Equal("0x20", s.TextBox_hex.Text)
                     ' A second press on the same segment removes its 32 again.
                     s.Button6.PerformClick()
                     Assert.Equal("0", s.TextBox_dec.Text)
                     s.Close()
                 End Sub)
    End Sub

    <Fact>
    Sub Yedi_segment_rakam_dugmesi_onceki_segmentlerden_bagimsiz_kod_verir()
        Calistir(Sub()
                     AnaPencere().YediSegmentToolStripMenuItem.PerformClick()
                     Dim s = MyProject.Forms.Form2
                     s.Button7.PerformClick()
                     s.Button4.PerformClick()
                     ' Segments are already on, yet the 7 button gives exactly 7, so it clears
                     ' earlier segments first. With ButtonN worth 2^(N−1), the 7 button's Button1
                     ' to Button3 give 1 + 2 + 4 = 7, and e's segments give 1 + 8 + 16 + 32 + 64 =
                     ' 121, which is 0x79.
                     s.Button_7.PerformClick()
                     Assert.Equal("7", s.TextBox_dec.Text)
                     s.Button_e.PerformClick()
                     Assert.Equal("0x79", s.TextBox_hex.Text)
                     s.Button_a.PerformClick()
                     Assert.Equal("0x77", s.TextBox_hex.Text)
                     s.Close()
                 End Sub)
    End Sub
End Class
