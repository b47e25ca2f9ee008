''' <summary>
''' Checks that the flex LCD window shows the expected C snippets in its four text boxes, and that
''' saving writes the selected tab's text to the file picked in the save dialog.
''' </summary>
Public Class FlexLcdTests

    <Fact>
    Sub Her_sekme_kendi_C_metnini_gosterir()
        Calistir(Sub()
                     AnaPencere().CCSCFlexLcdToolStripMenuItem.PerformClick()
                     Dim k = MyProject.Forms.Formccscflexlcd
                     Assert.Contains("void lcd_putc(char c)" & vbCrLf, k.TextBox1.Text)
                     Assert.Contains("{0x00, 0x40};", k.TextBox1.Text)
                     Assert.Contains("{0x00, 0x40, 0x14, 0x54};", k.TextBox2.Text)
                     Assert.Contains("#include ""flex_lcd.c""", k.TextBox3.Text)
                     Assert.Contains("const int8 lcd_custom_chars[] =", k.TextBox3.Text)
                     Assert.Contains("#include ""flex_lcd_4x20.c""", k.TextBox4.Text)
                     k.Close()
                 End Sub)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(2)>
    Sub Kaydet_secili_sekmenin_metnini_secilen_dosyaya_yazar(ByVal sekme As Integer)
        ' The file is deleted first so a file left by an earlier run cannot pass the comparison.
        Dim yol As String = IO.Path.Combine(IO.Path.GetTempPath(), "flex_lcd_test_" & sekme & ".c")
        IO.File.Delete(yol)
        Calistir(Sub()
                     AnaPencere().CCSCFlexLcdToolStripMenuItem.PerformClick()
                     Dim k = MyProject.Forms.Formccscflexlcd
                     k.TabControl1.SelectedIndex = sekme
                     Dim beklenen As String = k.TabControl1.SelectedTab.Controls(0).Text
                     ' The answer is set up before the click because the dialog blocks until
                     ' closed. The file name field is found as the combo box holding the dialog's
                     ' current FileName.
                     DiyalogaCevap(Sub(d)
                                       Dim dosya_adi = d.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = k.SaveFileDialog1.FileName)
                                       dosya_adi.Text = yol
                                       CType(d.AcceptButton, Button).PerformClick()
                                   End Sub)
                     k.Button_kaydet.PerformClick()
                     ' The saved file ends with one extra line break, and line endings are
                     ' compared as LF only.
                     Assert.Equal((beklenen & vbCrLf).Replace(vbCrLf, vbLf), IO.File.ReadAllText(yol).Replace(vbCrLf, vbLf))
                     k.Close()
                 End Sub)
    End Sub
End Class
