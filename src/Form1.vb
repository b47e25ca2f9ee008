''' <summary>
''' Holds an eight-row by five-column dot pattern as eight integers and keeps a set of
''' comma-separated code strings in step with it. Each of the forty button handlers passes its fixed
''' row and column to nokta. nokta flips the button colour, adds or subtracts the dot's weight,
''' paints the matching block into Module_onizleme's buffer graphics, redraws PictureBox2 and then
''' calls kodlariyaz. kodlariyaz rebuilds every public string field from satirlar. The other menu
''' items either clear and preload a character or open another window through pencereac, which
''' minimizes this one first.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The eight row values, top row first. Each is the sum of its lit dots, which weigh 16, 8, 4,
    ''' 2 and 1 from left to right, so a row ranges from 0 to 31.
    ''' </summary>
    Public satirlar(7) As Integer
    ''' <summary>
    ''' kodlariyaz fills this field and picbasicdesimal with the same text: the eight row values in
    ''' decimal, top row first, separated by commas with none at the end, such as
    ''' "0,14,17,17,31,17,17,0".
    ''' </summary>
    Public mikropbcdesimal As String
    Public picbasicdesimal As String
    ''' <summary>
    ''' Holds the same rows with "$" before each hex number, so the rows above read
    ''' "$0,$E,$11,$11,$1F,$11,$11,$0".
    ''' </summary>
    Public picbasichex As String
    ''' <summary>
    ''' Holds the decimal list plus one extra comma at the end. ccschexkodu holds the "0x" hex list
    ''' with the same trailing comma, while assembler_hex_kodu holds that hex list without it.
    ''' </summary>
    Public ccscdeckodu As String
    Public ccschexkodu As String
    Public assembler_hex_kodu As String
    ''' <summary>
    ''' 1 MikroPascal, 2 MikroBasic, 3 MikroC; Formmikropbc reads it when it loads.
    ''' </summary>
    Public mikropbchangisi As Integer

    ''' <summary>
    ''' Rewrites every code field from the eight row values. Hex is written as "0x" & Hex(value), as
    ''' the other forms write it, so 14 becomes "0xE".
    ''' </summary>
    Public Sub kodlariyaz()
        ' The three strings grow in step, one item per row, so all of them list the rows in the
        ' same top-to-bottom order.
        Dim dec As String = ""
        Dim hexc As String = ""
        Dim pbhex As String = ""
        For i As Integer = 0 To 7
            ' In a single-line If, every statement after Then, across the colons, belongs to the
            ' condition. So all three strings get a separator only before the second and later
            ' items, never a leading comma.
            If i > 0 Then dec = dec & "," : hexc = hexc & "," : pbhex = pbhex & ","
            dec = dec & satirlar(i)
            ' Hex gives uppercase digits without padding: a row value of 17 becomes "0x11" and 0
            ' becomes "0x0".
            hexc = hexc & "0x" & Hex(satirlar(i))
            pbhex = pbhex & "$" & Hex(satirlar(i))
        Next
        ' The fields are overwritten, not appended to, so calling this twice in a row leaves the
        ' same text.
        mikropbcdesimal = dec
        picbasicdesimal = dec
        picbasichex = pbhex
        ccscdeckodu = dec & ","
        ccschexkodu = hexc & ","
        assembler_hex_kodu = hexc
    End Sub

    ''' <summary>
    ''' Toggles one dot as Form_glcd_karakter's cells do: the green BackColor means off, any other
    ''' colour on. The dot's 3x3 block in the preview sits at (5 + 3 x column, 5 + 3 x row).
    ''' </summary>
    Private Sub nokta(ByVal dugme As Button, ByVal satir As Integer, ByVal sutun As Integer)
        ' Shifting 16 right by the column gives the dot's weight: column 0 gives 16, column 2
        ' gives 4 and column 4 gives 1. Example: a row value of 4 plus a dot lit at column 1
        ' becomes 12.
        Dim agirlik As Integer = 16 >> sutun
        ' The colour both picks the branch and records the dot's state. The stored row sum
        ' therefore matches the buttons only as long as every colour change on a button comes with
        ' the same change to its row.
        If dugme.BackColor = Color.FromArgb(140, 189, 90) Then
            dugme.BackColor = Color.Black
            satirlar(satir) = satirlar(satir) + agirlik
            ' Example: row 2, column 3 fills the block from x 14 to 16 and y 11 to 13, one 3x3
            ' block per dot.
            Module_onizleme.m_BufferGraphics.FillRectangle(Brushes.Black, 5 + 3 * sutun, 5 + 3 * satir, 3, 3)
        Else
            dugme.BackColor = Color.FromArgb(140, 189, 90)
            satirlar(satir) = satirlar(satir) - agirlik
            ' A new brush is made for the green, so Using disposes it. Brushes.Black on the other
            ' branch is a shared library brush and is not disposed.
            Using backBrush As New SolidBrush(Color.FromArgb(140, 189, 90))
                Module_onizleme.m_BufferGraphics.FillRectangle(backBrush, 5 + 3 * sutun, 5 + 3 * satir, 3, 3)
            End Using
        End If
        ' Drawing through CreateGraphics shows the change at once, without waiting for a repaint.
        ' The control does not keep that drawing, so the next Paint event draws the preview again
        ' through PictureBox2_Paint.
        DrawPicture(PictureBox2.CreateGraphics)
        ' This runs after the row sum has changed, so the code fields describe the pattern
        ' including the dot just toggled.
        kodlariyaz()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SaveSnapshot()
        ' Fills every code field before the form is first shown, so a code window opened from the
        ' menu finds text rather than Nothing. With all rows at 0, the decimal list reads
        ' "0,0,0,0,0,0,0,0".
        kodlariyaz()
    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        ' DrawRectangle covers its width plus one pixel, so subtracting 1 keeps the right and
        ' bottom edges of the one-pixel frame inside the box.
        Module_onizleme.m_BufferGraphics.DrawRectangle(Pens.Black, 0, 0, PictureBox2.Width - 1, PictureBox2.Height - 1)
        DrawPicture(e.Graphics)
    End Sub

    ''' <summary>
    ''' Opens a code or tool window through its default instance. The windows that restore Form1
    ''' when they close are opened with Form1 minimized.
    ''' </summary>
    Private Sub pencereac(ByVal pencere As Form)
        ' Visual Basic default instances such as Formmikropbc are created again on next use once
        ' disposed. A window that disposes itself on close therefore opens as a new instance the
        ' next time its menu item is chosen.
        Me.WindowState = FormWindowState.Minimized
        pencere.Show()
    End Sub

    Private Sub MikroPascalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MikroPascalToolStripMenuItem.Click
        ' The selector is set before Show because Load runs only on the first Show of an instance.
        ' If that window is already open, picking another of these three items changes the field
        ' but does not load the window again.
        mikropbchangisi = 1 : pencereac(Formmikropbc)
    End Sub

    Private Sub MikroBasicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MikroBasicToolStripMenuItem.Click
        mikropbchangisi = 2 : pencereac(Formmikropbc)
    End Sub

    Private Sub MikroCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MikroCToolStripMenuItem.Click
        mikropbchangisi = 3 : pencereac(Formmikropbc)
    End Sub

    Private Sub PicBasicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBasicToolStripMenuItem.Click
        ' These menu items set no field here and only pass their window to pencereac.
        pencereac(forumpicbasic)
    End Sub

    Private Sub CCSCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCSCToolStripMenuItem.Click
        pencereac(Form_ccs_code)
    End Sub

    Private Sub CCSCFlexLcdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCSCFlexLcdToolStripMenuItem.Click
        pencereac(Formccscflexlcd)
    End Sub

    Private Sub AssemblerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssemblerToolStripMenuItem.Click
        pencereac(Form_assembler)
    End Sub

    Private Sub DotMatrix8x8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DotMatrix8x8ToolStripMenuItem.Click
        pencereac(Form_dot_matrix)
    End Sub

    Private Sub DotMatrix8x16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DotMatrix8x16ToolStripMenuItem.Click
        pencereac(Form_dotmatris_8x16)
    End Sub

    Private Sub GlcdKarakterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlcdKarakterToolStripMenuItem.Click
        pencereac(Form_glcd_karakter)
    End Sub

    Private Sub GlcdKodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlcdKodToolStripMenuItem.Click
        pencereac(Form_ccsc_glcd_code_gen)
    End Sub

    Private Sub SayiCeviriciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SayiCeviriciToolStripMenuItem.Click
        pencereac(Form_bodh_ceviri)
    End Sub

    Private Sub YediSegmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YediSegmentToolStripMenuItem.Click
        pencereac(Form2)
    End Sub

    Private Sub HakkindaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HakkindaToolStripMenuItem.Click
        ' The about window is shown without pencereac, so Form1 keeps its window state.
        Form_hakkinda.Show()
    End Sub

    Private Sub Button_temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_temizle.Click
        temizlik()
        ' nokta adds to or subtracts from whatever row value is stored, so zeroing every row here
        ' gives later toggles a known starting point.
        For i As Integer = 0 To 7
            satirlar(i) = 0
        Next
        ' The codes are rebuilt after the rows are zeroed and before the preview is redrawn, so
        ' the decimal fields read "0,0,0,0,0,0,0,0" at that point.
        kodlariyaz()
        DrawPicture(PictureBox2.CreateGraphics)
    End Sub

    Private Sub Button_tersle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_tersle.Click
        renkleritersle()
    End Sub

    Private Sub KucukcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KucukcToolStripMenuItem.Click
        ' The clear handler never reads sender or e, so passing Nothing works. Clearing runs
        ' first, so the character routine that follows starts from zeroed rows; every character
        ' item below keeps this order.
        Button_temizle_Click(Nothing, Nothing) : mkucukc()
    End Sub

    Private Sub BuyukcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyukcToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mbuyukc()
    End Sub

    Private Sub KucukgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KucukgToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mkucukg()
    End Sub

    Private Sub BuyukgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyukgToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mbuyukg()
    End Sub

    Private Sub KucukiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KucukiToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mkucuki()
    End Sub

    Private Sub BuyukiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyukiToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mbuyuki()
    End Sub

    Private Sub KucuksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KucuksToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mkucuks()
    End Sub

    Private Sub BuyuksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyuksToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mbuyuks()
    End Sub

    Private Sub KucukoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KucukoToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mkucuko()
    End Sub

    Private Sub BuyukoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyukoToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mbuyuko()
    End Sub

    Private Sub DereceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DereceToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : mderecem()
    End Sub

    Private Sub ArtiEksiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArtiEksiToolStripMenuItem.Click
        Button_temizle_Click(Nothing, Nothing) : martieksi()
    End Sub

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Buttons are numbered row by row, five per row: ButtonN is row (N-1)\5 and column (N-1)
        ' Mod 5. Example: Button13 is row 2, column 2, weight 4.
        nokta(Button1, 0, 0)
    End Sub

    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        nokta(Button2, 0, 1)
    End Sub

    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        nokta(Button3, 0, 2)
    End Sub

    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        nokta(Button4, 0, 3)
    End Sub

    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        nokta(Button5, 0, 4)
    End Sub

    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Button6 starts the second row, so its column-0 weight of 16 goes into satirlar(1), not
        ' satirlar(0).
        nokta(Button6, 1, 0)
    End Sub

    Public Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        nokta(Button7, 1, 1)
    End Sub

    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        nokta(Button8, 1, 2)
    End Sub

    Public Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        nokta(Button9, 1, 3)
    End Sub

    Public Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        nokta(Button10, 1, 4)
    End Sub

    Public Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        nokta(Button11, 2, 0)
    End Sub

    Public Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        nokta(Button12, 2, 1)
    End Sub

    Public Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        nokta(Button13, 2, 2)
    End Sub

    Public Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        nokta(Button14, 2, 3)
    End Sub

    Public Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        nokta(Button15, 2, 4)
    End Sub

    Public Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        nokta(Button16, 3, 0)
    End Sub

    Public Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        nokta(Button17, 3, 1)
    End Sub

    Public Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        nokta(Button18, 3, 2)
    End Sub

    Public Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        nokta(Button19, 3, 3)
    End Sub

    Public Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        nokta(Button20, 3, 4)
    End Sub

    Public Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        nokta(Button21, 4, 0)
    End Sub

    Public Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        nokta(Button22, 4, 1)
    End Sub

    Public Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        nokta(Button23, 4, 2)
    End Sub

    Public Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        nokta(Button24, 4, 3)
    End Sub

    Public Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        nokta(Button25, 4, 4)
    End Sub

    Public Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        nokta(Button26, 5, 0)
    End Sub

    Public Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        nokta(Button27, 5, 1)
    End Sub

    Public Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        nokta(Button28, 5, 2)
    End Sub

    Public Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        nokta(Button29, 5, 3)
    End Sub

    Public Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        nokta(Button30, 5, 4)
    End Sub

    Public Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        nokta(Button31, 6, 0)
    End Sub

    Public Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        nokta(Button32, 6, 1)
    End Sub

    Public Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        nokta(Button33, 6, 2)
    End Sub

    Public Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        nokta(Button34, 6, 3)
    End Sub

    Public Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        nokta(Button35, 6, 4)
    End Sub

    Public Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        nokta(Button36, 7, 0)
    End Sub

    Public Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        nokta(Button37, 7, 1)
    End Sub

    Public Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        nokta(Button38, 7, 2)
    End Sub

    Public Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        nokta(Button39, 7, 3)
    End Sub

    Public Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Button40 is the last dot: row 7, column 4, weight 1. Lighting it alone makes the last
        ' item of every list 1, or "0x1" in hex.
        nokta(Button40, 7, 4)
    End Sub
End Class
