''' <summary>
''' Sets the same 35 Form_glcd_karakter controls to the RGB colour (140, 189, 90) and fills the same
''' 15 by 21 rectangle of the second off-screen buffer with that colour. It mirrors karart, which
''' uses black instead.
''' </summary>
Module Moduleglcdtemizle

    Public Sub temizle()
        ' With three arguments, Color.FromArgb gives a fully opaque colour. The value is written
        ' out on every line and again for the brush below, so changing the colour means editing
        ' all 36 places consistently.
        Form_glcd_karakter.bir0.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir1.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir2.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir3.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir4.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir5.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bir6.BackColor = Color.FromArgb(140, 189, 90)

        Form_glcd_karakter.iki0.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki1.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki2.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki3.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki4.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki5.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.iki6.BackColor = Color.FromArgb(140, 189, 90)

        Form_glcd_karakter.uc0.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc1.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc2.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc3.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc4.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc5.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.uc6.BackColor = Color.FromArgb(140, 189, 90)

        Form_glcd_karakter.dort0.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort1.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort2.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort3.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort4.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort5.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.dort6.BackColor = Color.FromArgb(140, 189, 90)

        Form_glcd_karakter.bes0.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes1.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes2.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes3.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes4.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes5.BackColor = Color.FromArgb(140, 189, 90)
        Form_glcd_karakter.bes6.BackColor = Color.FromArgb(140, 189, 90)

        ' The Brushes class has no ready-made brush for a custom colour, so a SolidBrush is
        ' created here. Because this code owns the brush, it is disposed after use, unlike the
        ' shared Brushes.Black in karart.
        Dim tt As New SolidBrush(Color.FromArgb(140, 189, 90))

        ' This needs m_BufferGraphics2 from SaveSnapshot2 first. It changes only the buffer
        ' bitmap, and PictureBox2 shows the change once DrawPicture2 paints it.
        m_BufferGraphics2.FillRectangle(tt, 5, 5, 15, 21)
        tt.Dispose()

    End Sub

End Module
