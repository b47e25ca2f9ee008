''' <summary>
''' Keeps two off-screen bitmap buffers, each with a Graphics object that draws into it. One is
''' sized to Form1.PictureBox2 and the other to Form_glcd_karakter.PictureBox2. SaveSnapshot and
''' SaveSnapshot2 rebuild a buffer at the box's current size and keep the old image, and DrawPicture
''' and DrawPicture2 paint that buffer onto a supplied Graphics.
''' </summary>
Module Module_onizleme

    Friend m_BufferBitmap As Bitmap
    Friend m_BufferGraphics As Graphics
    Friend m_BufferBitmap2 As Bitmap
    Friend m_BufferGraphics2 As Graphics

    Friend Sub SaveSnapshot()

        Dim YeniResim As Bitmap

        ' The size is read on every call, so after a resize the old image is cropped or padded
        ' with BackColor; for example, an old 100x80 image in a new 120x80 box leaves columns
        ' 100-119 as background.
        YeniResim = New Bitmap(Form1.PictureBox2.Size.Width, Form1.PictureBox2.Size.Height)

        If (Not m_BufferGraphics Is Nothing) Then m_BufferGraphics.Dispose()
        m_BufferGraphics = Graphics.FromImage(YeniResim)

        m_BufferGraphics.Clear(Form1.PictureBox2.BackColor)

        If (Not m_BufferBitmap Is Nothing) Then

            m_BufferGraphics.DrawImage(m_BufferBitmap, 0, 0)
            m_BufferBitmap.Dispose()

        End If

        m_BufferBitmap = YeniResim

    End Sub
    Friend Sub DrawPicture(ByVal gr As Graphics)

        ' The buffer stays Nothing until the first SaveSnapshot, and until then nothing is drawn.
        If (Not m_BufferBitmap Is Nothing) Then

            gr.DrawImage(m_BufferBitmap, 0, 0)

        End If

    End Sub

    Friend Sub SaveSnapshot2()

        Dim YeniResim As Bitmap

        YeniResim = New Bitmap(Form_glcd_karakter.PictureBox2.Size.Width, Form_glcd_karakter.PictureBox2.Size.Height)

        If (Not m_BufferGraphics2 Is Nothing) Then m_BufferGraphics2.Dispose()
        m_BufferGraphics2 = Graphics.FromImage(YeniResim)

        m_BufferGraphics2.Clear(Form_glcd_karakter.PictureBox2.BackColor)

        If (Not m_BufferBitmap2 Is Nothing) Then

            m_BufferGraphics2.DrawImage(m_BufferBitmap2, 0, 0)
            m_BufferBitmap2.Dispose()

        End If

        m_BufferBitmap2 = YeniResim
    End Sub
    Friend Sub DrawPicture2(ByVal gr As Graphics)

        If (Not m_BufferBitmap2 Is Nothing) Then

            gr.DrawImage(m_BufferBitmap2, 0, 0)

        End If

    End Sub

End Module
