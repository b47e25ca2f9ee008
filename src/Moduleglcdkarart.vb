''' <summary>
''' Sets the BackColor of 35 Form_glcd_karakter controls, in five groups of seven, to black, then
''' fills a fixed rectangle of the second off-screen buffer with black.
''' </summary>
Module Moduleglcdkarart

    Public Sub karart()

        ' temizle and tersle list these same 35 controls in the same groups, so a control added to
        ' or removed from one list must also change in the others to keep all three covering the
        ' same set.
        Form_glcd_karakter.bir0.BackColor = Color.Black
        Form_glcd_karakter.bir1.BackColor = Color.Black
        Form_glcd_karakter.bir2.BackColor = Color.Black
        Form_glcd_karakter.bir3.BackColor = Color.Black
        Form_glcd_karakter.bir4.BackColor = Color.Black
        Form_glcd_karakter.bir5.BackColor = Color.Black
        Form_glcd_karakter.bir6.BackColor = Color.Black


        Form_glcd_karakter.iki0.BackColor = Color.Black
        Form_glcd_karakter.iki1.BackColor = Color.Black
        Form_glcd_karakter.iki2.BackColor = Color.Black
        Form_glcd_karakter.iki3.BackColor = Color.Black
        Form_glcd_karakter.iki4.BackColor = Color.Black
        Form_glcd_karakter.iki5.BackColor = Color.Black
        Form_glcd_karakter.iki6.BackColor = Color.Black


        Form_glcd_karakter.uc0.BackColor = Color.Black
        Form_glcd_karakter.uc1.BackColor = Color.Black
        Form_glcd_karakter.uc2.BackColor = Color.Black
        Form_glcd_karakter.uc3.BackColor = Color.Black
        Form_glcd_karakter.uc4.BackColor = Color.Black
        Form_glcd_karakter.uc5.BackColor = Color.Black
        Form_glcd_karakter.uc6.BackColor = Color.Black

        Form_glcd_karakter.dort0.BackColor = Color.Black
        Form_glcd_karakter.dort1.BackColor = Color.Black
        Form_glcd_karakter.dort2.BackColor = Color.Black
        Form_glcd_karakter.dort3.BackColor = Color.Black
        Form_glcd_karakter.dort4.BackColor = Color.Black
        Form_glcd_karakter.dort5.BackColor = Color.Black
        Form_glcd_karakter.dort6.BackColor = Color.Black


        Form_glcd_karakter.bes0.BackColor = Color.Black
        Form_glcd_karakter.bes1.BackColor = Color.Black
        Form_glcd_karakter.bes2.BackColor = Color.Black
        Form_glcd_karakter.bes3.BackColor = Color.Black
        Form_glcd_karakter.bes4.BackColor = Color.Black
        Form_glcd_karakter.bes5.BackColor = Color.Black
        Form_glcd_karakter.bes6.BackColor = Color.Black

        ' m_BufferGraphics2 is created only by SaveSnapshot2, so that must run first or this line
        ' throws a NullReferenceException. The fill covers x 5 to 19 and y 5 to 25 of the buffer
        ' bitmap. Nothing here repaints PictureBox2, so the change appears once DrawPicture2
        ' paints the buffer.
        m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 5, 15, 21)

    End Sub

End Module
