''' <summary>
''' Drives two button grids from code by calling their click handlers directly, so each pattern
''' behaves as if those buttons had been clicked one after another. The digit and letter routines
''' click chosen buttons among Form2's seven. The cleanup routine recolors Form1's forty buttons and
''' blanks a small box of the shared preview buffer. The inverting routine clicks each of Form1's
''' forty buttons once. Every call passes Nothing for sender and e, so those handlers must work
''' without either argument, and both forms are reached through their default instances.
''' </summary>
Module sayi7sModule

    ''' <summary>
    ''' Form2's seven buttons follow the usual seven-segment layout, with Button1 to Button7 as
    ''' segments a to g. Each routine clicks exactly the segments lit for its glyph. Zero clicks
    ''' every button but Button7, the middle bar, which leaves an outline. Buttons a routine does
    ''' not list have no handler called, so they keep whatever state an earlier pattern gave them.
    ''' </summary>
    Sub sifir()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' One clicks only Button2 and Button3, the two right-hand segments b and c.
    ''' </summary>
    Sub bir()
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Two traces a, b, g, e, d: top, upper right, middle, lower left, bottom. It skips c and f,
    ''' the lower right and upper left segments.
    ''' </summary>
    Sub iki()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    Sub uc()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Four has no top or bottom bar: upper left (f), middle (g) and both right segments (b, c).
    ''' </summary>
    Sub dort()
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    Sub bes()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    Sub alti()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    Sub yedi()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Eight is the only routine that clicks all seven buttons.
    ''' </summary>
    Sub sekiz()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    Sub dokuz()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Button6 is clicked before Button5 here, unlike in the other routines. The set a, b, c, e, f,
    ''' g is an eight without the bottom bar.
    ''' </summary>
    Sub a_harfi()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The lowercase b shape is c, d, e, f, g. Dropping the top (Button1) and upper right (Button2)
    ''' is what sets it apart from eight.
    ''' </summary>
    Sub b_harfi()
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The lowercase c uses only three segments: bottom (d), lower left (e) and middle (g).
    ''' </summary>
    Sub c_harfi()
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The lowercase d is the mirror of b. It uses the right-hand b and c in place of the left-hand
    ''' f, and keeps d, e and g.
    ''' </summary>
    Sub d_harfi()
        Form2.Button2_Click(Nothing, Nothing)
        Form2.Button3_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' E is six without the lower right segment: a, d, e, f, g.
    ''' </summary>
    Sub e_harfi()
        Form2.Button1_Click(Nothing, Nothing)
        Form2.Button4_Click(Nothing, Nothing)
        Form2.Button5_Click(Nothing, Nothing)
        Form2.Button6_Click(Nothing, Nothing)
        Form2.Button7_Click(Nothing, Nothing)
    End Sub

End Module

Module temizleModule
    ''' <summary>
    ''' Resets all forty Form1 buttons and the preview box to one background color. No handler is
    ''' called, so any state those handlers keep outside BackColor is left as it was.
    ''' </summary>
    Sub temizlik()
        ' FromArgb with three arguments makes an opaque color: red 140, green 189, blue 90, alpha
        ' 255.
        Form1.Button1.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button2.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button3.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button4.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button5.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button6.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button7.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button8.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button9.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button10.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button11.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button12.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button13.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button14.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button15.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button16.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button17.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button18.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button19.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button20.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button21.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button22.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button23.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button24.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button25.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button26.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button27.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button28.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button29.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button30.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button31.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button32.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button33.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button34.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button35.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button36.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button37.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button38.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button39.BackColor = Color.FromArgb(140, 189, 90)
        Form1.Button40.BackColor = Color.FromArgb(140, 189, 90)

        ' The brush uses the same color as the buttons, so the cleared preview box matches the
        ' reset grid.
        Dim b As New SolidBrush(Color.FromArgb(140, 189, 90))
        ' Fills a 15 by 24 box starting at (5, 5), so x 5 to 19 and y 5 to 28 of the buffer.
        ' Anything drawn outside that box is not cleared.
        Module_onizleme.m_BufferGraphics.FillRectangle(b, 5, 5, 15, 24)
        ' The brush is created on each call and released right after the fill. Nothing here
        ' repaints the control that shows m_BufferGraphics, so the cleared box only shows up when
        ' that buffer is next drawn.
        b.Dispose()
    End Sub
End Module

Module tersle
    ''' <summary>
    ''' Clicks Form1's Button1 to Button40 once each, in order from 1 to 40. The net result is
    ''' whatever a single click of every handler does. Calling this twice runs each handler twice.
    ''' </summary>
    Sub renkleritersle()
        Form1.Button1_Click(Nothing, Nothing)
        Form1.Button2_Click(Nothing, Nothing)
        Form1.Button3_Click(Nothing, Nothing)
        Form1.Button4_Click(Nothing, Nothing)
        Form1.Button5_Click(Nothing, Nothing)
        Form1.Button6_Click(Nothing, Nothing)
        Form1.Button7_Click(Nothing, Nothing)
        Form1.Button8_Click(Nothing, Nothing)
        Form1.Button9_Click(Nothing, Nothing)
        Form1.Button10_Click(Nothing, Nothing)
        Form1.Button11_Click(Nothing, Nothing)
        Form1.Button12_Click(Nothing, Nothing)
        Form1.Button13_Click(Nothing, Nothing)
        Form1.Button14_Click(Nothing, Nothing)
        Form1.Button15_Click(Nothing, Nothing)
        Form1.Button16_Click(Nothing, Nothing)
        Form1.Button17_Click(Nothing, Nothing)
        Form1.Button18_Click(Nothing, Nothing)
        Form1.Button19_Click(Nothing, Nothing)
        Form1.Button20_Click(Nothing, Nothing)
        Form1.Button21_Click(Nothing, Nothing)
        Form1.Button22_Click(Nothing, Nothing)
        Form1.Button23_Click(Nothing, Nothing)
        Form1.Button24_Click(Nothing, Nothing)
        Form1.Button25_Click(Nothing, Nothing)
        Form1.Button26_Click(Nothing, Nothing)
        Form1.Button27_Click(Nothing, Nothing)
        Form1.Button28_Click(Nothing, Nothing)
        Form1.Button29_Click(Nothing, Nothing)
        Form1.Button30_Click(Nothing, Nothing)
        Form1.Button31_Click(Nothing, Nothing)
        Form1.Button32_Click(Nothing, Nothing)
        Form1.Button33_Click(Nothing, Nothing)
        Form1.Button34_Click(Nothing, Nothing)
        Form1.Button35_Click(Nothing, Nothing)
        Form1.Button36_Click(Nothing, Nothing)
        Form1.Button37_Click(Nothing, Nothing)
        Form1.Button38_Click(Nothing, Nothing)
        Form1.Button39_Click(Nothing, Nothing)
        Form1.Button40_Click(Nothing, Nothing)
    End Sub
End Module
