' Edits one graphic-LCD character as a grid of five columns by seven rows and keeps three views of
' it in step: the toggle buttons, a pixel preview drawn into m_BufferGraphics2, and decimal and
' hex text. Each button click flips that button between the green background color (140,189,90)
' and black, adds or subtracts its row's bit weight in the column's Byte field, paints the
' matching 3x3 preview cell, shows the preview on PictureBox2 through DrawPicture2, and then
' rewrites both text boxes through glcddegeryaz. The five Byte fields are the state every handler
' shares, so a button's color and its bit in the field have to agree at all times. The fill,
' clear, invert and copy buttons act on the same fields and text, partly through routines in other
' modules.
Imports LCDKarakterMatik.Module_onizleme
Imports System.Windows.Forms.Clipboard

Public Class Form_glcd_karakter
    ''' <summary>
    ''' Column values, one Byte per column from left to right. Bit n, with weight 2^n, holds row n,
    ''' and row 0 is the top of the preview. The click handlers only ever add or subtract the
    ''' weights 1 through 64, so each value stays within 0 to 127 as long as the button colors match
    ''' the bits.
    ''' </summary>
    Dim sutun1 As Byte = 0
    Dim sutun2 As Byte = 0
    Dim sutun3 As Byte = 0
    Dim sutun4 As Byte = 0
    Dim sutun5 As Byte = 0

    ''' <summary>
    ''' Rebuilds both text boxes from the five fields in column order, separated by commas. Hex adds
    ''' no leading zero. For example, fields 65,0,0,0,127 give "65,0,0,0,127" and
    ''' "0x41,0x0,0x0,0x0,0x7F", because 65 is hex 41 and 127 is hex 7F. Every click handler calls
    ''' this last, so the text is always rebuilt from the fields after each change.
    ''' </summary>
    Public Sub glcddegeryaz()
        ' Because every click handler calls this method, focus moves back to TextBoxdec after each
        ' change, not only when the form loads.
        TextBoxdec.Focus()
        ' The & operator turns each Byte into its plain decimal digits, so 0 appears as "0" and
        ' 127 as "127".
        TextBoxdec.Text = sutun1 & "," & sutun2 & "," & sutun3 & "," & sutun4 & "," & sutun5
        TextBoxhex.Text = "0x" & Hex(sutun1) & ",0x" & Hex(sutun2) & ",0x" & Hex(sutun3) & ",0x" & Hex(sutun4) & ",0x" & Hex(sutun5)
    End Sub

    ''' <summary>
    ''' Sets every column to 127, the sum 1+2+4+8+16+32+64 of all seven row weights, so every pixel
    ''' counts as on. Only the fields and the text change here; this method does not touch the
    ''' buttons or the preview buffer.
    ''' </summary>
    Public Sub karart()
        sutun1 = 127
        sutun2 = 127
        sutun3 = 127
        sutun4 = 127
        sutun5 = 127
        glcddegeryaz()

    End Sub

    ''' <summary>
    ''' Resets every column to 0, meaning no pixels on, and refreshes the text. Like karart, it
    ''' leaves the button colors and the preview buffer as they are.
    ''' </summary>
    Public Sub temizle()
        sutun1 = 0
        sutun2 = 0
        sutun3 = 0
        sutun4 = 0
        sutun5 = 0
        glcddegeryaz()
    End Sub

    '==============================================================================================
    '--------------------------------1.SÜTÜN

    Friend Sub bir0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir0.Click
        ' A green button means the pixel is off, so this click turns it on: the button goes black,
        ' bit 0 (weight 1) is added to column 1, and the top-left preview cell is painted black.
        ' Any other color counts as on, and the Else branch reverses all three steps. Throughout
        ' the form, row n uses weight 2^n and preview y = 5 + 3n.
        If bir0.BackColor = Color.FromArgb(140, 189, 90) Then
            bir0.BackColor = Color.Black
            ' Plain addition works instead of a bitwise Or because the weight is only added when
            ' the color says the bit is off. For example, 64 + 1 gives 65, and nothing carries
            ' into another row's bit.
            sutun1 = sutun1 + 1

            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 5, 3, 3)
        Else
            ' Restoring the exact green value matters, because the next click compares against
            ' Color.FromArgb(140, 189, 90) to decide which way to toggle.
            bir0.BackColor = Color.FromArgb(140, 189, 90)
            ' This is the mirror step and expects the bit to be set. For example, a column at 65
            ' drops back to 64.
            sutun1 = sutun1 - 1
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            ' Painting the cell in the same green clears that pixel in the preview. Column 1's
            ' cells are 3x3 pixels with their left edge at x 5.
            m_BufferGraphics2.FillRectangle(backBrush, 5, 5, 3, 3)
        End If


        ' The buffer is drawn straight onto a new Graphics for PictureBox2, so the preview changes
        ' without waiting for a Paint event. The text is rewritten only after the drawing.
        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' Row 1 of column 1 has weight 2, and its cell is at y = 5 + 3*1 = 8. Otherwise the flow is
    ''' the same as row 0.
    ''' </summary>
    Friend Sub bir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir1.Click
        If bir1.BackColor = Color.FromArgb(140, 189, 90) Then
            bir1.BackColor = Color.Black
            sutun1 = sutun1 + 2
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 8, 3, 3)
        Else
            bir1.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 2
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 8, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' Row 2 has weight 4, and its cell is at y 11.
    ''' </summary>
    Friend Sub bir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir2.Click
        If bir2.BackColor = Color.FromArgb(140, 189, 90) Then
            bir2.BackColor = Color.Black
            sutun1 = sutun1 + 4
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 11, 3, 3)
        Else
            bir2.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 4
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 11, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' Row 3 has weight 8, and its cell is at y 14, which is the middle of the seven rows.
    ''' </summary>
    Friend Sub bir3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir3.Click
        If bir3.BackColor = Color.FromArgb(140, 189, 90) Then
            bir3.BackColor = Color.Black
            sutun1 = sutun1 + 8
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 14, 3, 3)
        Else
            bir3.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 8
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 14, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' Row 4 has weight 16, and its cell is at y 17.
    ''' </summary>
    Friend Sub bir4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir4.Click
        If bir4.BackColor = Color.FromArgb(140, 189, 90) Then
            bir4.BackColor = Color.Black
            sutun1 = sutun1 + 16
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 17, 3, 3)
        Else
            bir4.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 16
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 17, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' Row 5 has weight 32, and its cell is at y 20.
    ''' </summary>
    Friend Sub bir5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir5.Click
        If bir5.BackColor = Color.FromArgb(140, 189, 90) Then
            bir5.BackColor = Color.Black
            sutun1 = sutun1 + 32
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 20, 3, 3)
        Else
            bir5.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 32
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 20, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' This is the bottom row. Weight 64 is the highest bit any handler uses, and the cell at y 23
    ''' reaches down to y 25, so the whole preview grid spans y 5 to 25.
    ''' </summary>
    Friend Sub bir6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bir6.Click
        If bir6.BackColor = Color.FromArgb(140, 189, 90) Then
            bir6.BackColor = Color.Black
            ' With rows 0 and 6 on, column 1 holds 1 + 64 = 65, shown as 65 and 0x41.
            sutun1 = sutun1 + 64
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 5, 23, 3, 3)
        Else
            bir6.BackColor = Color.FromArgb(140, 189, 90)
            sutun1 = sutun1 - 64
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 5, 23, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    '--------------------------------2.SÜTÜN

    Friend Sub iki0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki0.Click
        ' Column 2 repeats the same scheme. Its cells shift 3 pixels right to x 8, and its weights
        ' go into sutun2.
        If iki0.BackColor = Color.FromArgb(140, 189, 90) Then
            iki0.BackColor = Color.Black
            ' For example, turning on rows 0 and 1 of column 2 gives 1 + 2 = 3, shown as 3 and
            ' 0x3.
            sutun2 = sutun2 + 1
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 5, 3, 3)
        Else
            iki0.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 1
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 5, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub iki1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki1.Click
        ' Row 1 of column 2 has weight 2, and its cell is at x 8, y 8.
        If iki1.BackColor = Color.FromArgb(140, 189, 90) Then
            iki1.BackColor = Color.Black
            sutun2 = sutun2 + 2
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 8, 3, 3)
        Else
            iki1.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 2
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 8, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub iki2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki2.Click
        If iki2.BackColor = Color.FromArgb(140, 189, 90) Then
            iki2.BackColor = Color.Black
            sutun2 = sutun2 + 4
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 11, 3, 3)
        Else
            iki2.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 4
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 11, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub iki3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki3.Click
        If iki3.BackColor = Color.FromArgb(140, 189, 90) Then
            iki3.BackColor = Color.Black
            sutun2 = sutun2 + 8
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 14, 3, 3)
        Else
            iki3.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 8
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 14, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub iki4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki4.Click
        If iki4.BackColor = Color.FromArgb(140, 189, 90) Then
            iki4.BackColor = Color.Black
            ' Row 4 adds 16. With rows 0 and 4 on, column 2 holds 17, shown as 0x11.
            sutun2 = sutun2 + 16
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 17, 3, 3)
        Else
            iki4.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 16
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 17, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub iki5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki5.Click
        If iki5.BackColor = Color.FromArgb(140, 189, 90) Then
            iki5.BackColor = Color.Black
            sutun2 = sutun2 + 32
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 20, 3, 3)
        Else
            iki5.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 32
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 20, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' The bottom cell of column 2 is at x 8, y 23.
    ''' </summary>
    Friend Sub iki6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iki6.Click
        If iki6.BackColor = Color.FromArgb(140, 189, 90) Then
            iki6.BackColor = Color.Black
            sutun2 = sutun2 + 64
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 8, 23, 3, 3)
        Else
            iki6.BackColor = Color.FromArgb(140, 189, 90)
            sutun2 = sutun2 - 64
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 8, 23, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    '--------------------------------3.SÜTÜN

    Friend Sub uc0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc0.Click
        ' Column 3 moves another 3 pixels right to x 11, so it is the middle column. Its weights
        ' go into sutun3.
        If uc0.BackColor = Color.FromArgb(140, 189, 90) Then
            uc0.BackColor = Color.Black
            sutun3 = sutun3 + 1
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 5, 3, 3)
        Else
            uc0.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 1
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 5, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub uc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc1.Click
        If uc1.BackColor = Color.FromArgb(140, 189, 90) Then
            uc1.BackColor = Color.Black
            sutun3 = sutun3 + 2
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 8, 3, 3)
        Else
            uc1.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 2
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 8, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub uc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc2.Click
        If uc2.BackColor = Color.FromArgb(140, 189, 90) Then
            uc2.BackColor = Color.Black
            ' Row 2 of column 3 adds 4, and its cell is at x 11, y 11, the point where the third
            ' column and third row meet.
            sutun3 = sutun3 + 4
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 11, 3, 3)
        Else
            uc2.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 4
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 11, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub uc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc3.Click
        If uc3.BackColor = Color.FromArgb(140, 189, 90) Then
            uc3.BackColor = Color.Black
            sutun3 = sutun3 + 8
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 14, 3, 3)
        Else
            uc3.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 8
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 14, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub uc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc4.Click
        If uc4.BackColor = Color.FromArgb(140, 189, 90) Then
            uc4.BackColor = Color.Black
            sutun3 = sutun3 + 16
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 17, 3, 3)
        Else
            uc4.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 16
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 17, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub uc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc5.Click
        If uc5.BackColor = Color.FromArgb(140, 189, 90) Then
            uc5.BackColor = Color.Black
            sutun3 = sutun3 + 32
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 20, 3, 3)
        Else
            uc5.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 32
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 20, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' The bottom row of column 3 adds 64 to sutun3, and its cell is at x 11, y 23.
    ''' </summary>
    Friend Sub uc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uc6.Click
        If uc6.BackColor = Color.FromArgb(140, 189, 90) Then
            uc6.BackColor = Color.Black
            sutun3 = sutun3 + 64
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 11, 23, 3, 3)
        Else
            uc6.BackColor = Color.FromArgb(140, 189, 90)
            sutun3 = sutun3 - 64
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 11, 23, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    '--------------------------------4.SÜTÜN

    Friend Sub dort0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort0.Click
        ' Column 4 uses x 14 and sutun4, with the same weights and y positions as the columns
        ' before it.
        If dort0.BackColor = Color.FromArgb(140, 189, 90) Then
            dort0.BackColor = Color.Black
            sutun4 = sutun4 + 1
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 5, 3, 3)
        Else
            dort0.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 1
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 5, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub dort1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort1.Click
        If dort1.BackColor = Color.FromArgb(140, 189, 90) Then
            dort1.BackColor = Color.Black
            sutun4 = sutun4 + 2
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 8, 3, 3)
        Else
            dort1.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 2
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 8, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub dort2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort2.Click
        If dort2.BackColor = Color.FromArgb(140, 189, 90) Then
            dort2.BackColor = Color.Black
            sutun4 = sutun4 + 4
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 11, 3, 3)
        Else
            dort2.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 4
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 11, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub dort3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort3.Click
        If dort3.BackColor = Color.FromArgb(140, 189, 90) Then
            dort3.BackColor = Color.Black
            ' Row 3 adds 8. With rows 1, 3 and 5 on, column 4 holds 2 + 8 + 32 = 42, shown as
            ' 0x2A.
            sutun4 = sutun4 + 8
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 14, 3, 3)
        Else
            dort3.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 8
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 14, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub dort4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort4.Click
        If dort4.BackColor = Color.FromArgb(140, 189, 90) Then
            dort4.BackColor = Color.Black
            sutun4 = sutun4 + 16
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 17, 3, 3)
        Else
            dort4.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 16
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 17, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub dort5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort5.Click
        If dort5.BackColor = Color.FromArgb(140, 189, 90) Then
            dort5.BackColor = Color.Black
            sutun4 = sutun4 + 32
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 20, 3, 3)
        Else
            dort5.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 32
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 20, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' The bottom cell of column 4 is at x 14, y 23.
    ''' </summary>
    Friend Sub dort6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dort6.Click
        If dort6.BackColor = Color.FromArgb(140, 189, 90) Then
            dort6.BackColor = Color.Black
            sutun4 = sutun4 + 64
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 14, 23, 3, 3)
        Else
            dort6.BackColor = Color.FromArgb(140, 189, 90)
            sutun4 = sutun4 - 64
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 14, 23, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    '--------------------------------5.SÜTÜN

    Friend Sub bes0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes0.Click
        ' Column 5 is the rightmost one. Its cells start at x 17 and end at x 19, so the grid
        ' spans x 5 to 19, and its weights go into sutun5.
        If bes0.BackColor = Color.FromArgb(140, 189, 90) Then
            bes0.BackColor = Color.Black
            sutun5 = sutun5 + 1
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 5, 3, 3)
        Else
            bes0.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 1
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 5, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub bes1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes1.Click
        If bes1.BackColor = Color.FromArgb(140, 189, 90) Then
            bes1.BackColor = Color.Black
            sutun5 = sutun5 + 2
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 8, 3, 3)
        Else
            bes1.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 2
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 8, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub bes2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes2.Click
        If bes2.BackColor = Color.FromArgb(140, 189, 90) Then
            bes2.BackColor = Color.Black
            sutun5 = sutun5 + 4
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 11, 3, 3)
        Else
            bes2.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 4
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 11, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub bes3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes3.Click
        If bes3.BackColor = Color.FromArgb(140, 189, 90) Then
            bes3.BackColor = Color.Black
            ' Row 3 of column 5 adds 8, and its cell is at x 17, y 14.
            sutun5 = sutun5 + 8
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 14, 3, 3)
        Else
            bes3.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 8
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 14, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub bes4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes4.Click
        If bes4.BackColor = Color.FromArgb(140, 189, 90) Then
            bes4.BackColor = Color.Black
            sutun5 = sutun5 + 16
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 17, 3, 3)
        Else
            bes4.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 16
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 17, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Friend Sub bes5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes5.Click
        If bes5.BackColor = Color.FromArgb(140, 189, 90) Then
            bes5.BackColor = Color.Black
            sutun5 = sutun5 + 32
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 20, 3, 3)
        Else
            bes5.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 32
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 20, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    ''' <summary>
    ''' This is the last cell: bottom row of the rightmost column, at x 17, y 23.
    ''' </summary>
    Friend Sub bes6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bes6.Click
        If bes6.BackColor = Color.FromArgb(140, 189, 90) Then
            bes6.BackColor = Color.Black
            ' With all seven buttons in column 5 black, sutun5 reaches 1+2+4+8+16+32+64 = 127, the
            ' same value karart gives every column.
            sutun5 = sutun5 + 64
            ' picturebox
            m_BufferGraphics2.FillRectangle(Brushes.Black, 17, 23, 3, 3)
        Else
            bes6.BackColor = Color.FromArgb(140, 189, 90)
            sutun5 = sutun5 - 64
            ' picturebox
            Dim backBrush As SolidBrush = New SolidBrush(Color.FromArgb(140, 189, 90))
            m_BufferGraphics2.FillRectangle(backBrush, 17, 23, 3, 3)
        End If

        DrawPicture2(PictureBox2.CreateGraphics)
        glcddegeryaz()
    End Sub

    Private Sub butonkarart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butonkarart.Click
        ' The module routine runs first. Then this form's karart sets the fields to 127 and
        ' rewrites the text. The preview is drawn only after both calls, so it shows whatever the
        ' buffer holds once they have run.
        Moduleglcdkarart.karart()
        karart()
        DrawPicture2(PictureBox2.CreateGraphics)
    End Sub

    Private Sub butontemizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontemizle.Click
        ' This follows the same order as the fill button: the module routine runs, then the fields
        ' reset to 0 and the text shows 0,0,0,0,0, and the preview is drawn last.
        Moduleglcdtemizle.temizle()
        temizle()
        DrawPicture2(PictureBox2.CreateGraphics)
    End Sub

    Private Sub butontersle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontersle.Click
        ' Only the module routine runs here. This handler does not itself change the column
        ' fields, the text boxes or the preview.
        Moduleglcdtersle.tersle()
    End Sub

    Private Sub Form_glcd_karakter_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing this form sets Form1's window state back to Normal, then disposes this form.
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub

    Private Sub Form_glcd_karakter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SaveSnapshot2 runs first when the form loads, before focus moves and before the text
        ' boxes are filled.
        SaveSnapshot2()
        'focus ve textboxtan yazi almak için (butonlar tuslari tutmasin diye focusu kaybeder)
        TextBoxdec.Focus()
        ' Every field starts at 0, so the first fill shows 0,0,0,0,0 and 0x0,0x0,0x0,0x0,0x0.
        glcddegeryaz()
    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        ' The border is drawn into the buffer, not directly onto the box. Width - 1 and Height - 1
        ' keep the right and bottom lines inside the box. The buffer is then shown with the
        ' Graphics that the Paint event supplies.
        m_BufferGraphics2.DrawRectangle(Pens.Black, 0, 0, PictureBox2.Width - 1, PictureBox2.Height - 1) ' draw a nice rectangle around the border
        DrawPicture2(e.Graphics)
    End Sub

   
    Private Sub Button_decimal_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_decimal_kopyala.Click
        ' Clear and SetText come from the imported Clipboard class. The clipboard is emptied and
        ' then given the comma-separated decimal list. SetText rejects an empty string, and
        ' glcddegeryaz fills this box on load and after every click.
        Clear()
        SetText(TextBoxdec.Text)
    End Sub

    Private Sub Button_hex_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hex_kopyala.Click
        ' Same steps as the decimal copy, but with the 0x-prefixed list, for example
        ' 0x41,0x0,0x0,0x0,0x7F.
        Clear()
        SetText(TextBoxhex.Text)
    End Sub


End Class
