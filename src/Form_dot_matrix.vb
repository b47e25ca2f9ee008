''' <summary>
''' Lets the user draw an 8x8 dot pattern by clicking buttons, and shows each column of the pattern
''' as a byte. Each grid button's Click handler flips the button between on and off, keeps that
''' state in its RightToLeft property and shows it by swapping the background image. It then adds or
''' subtracts the button's bit weight (1, 2, 4 ... 128) to the Integer field for that button's
''' column. After every change, yaz rewrites two textboxes from all eight fields, once in decimal
''' and once as 0x-prefixed hex. The fill and clear buttons call module routines and then overwrite
''' the fields. The invert button only calls its module routine.
''' </summary>
Public Class Form_dot_matrix
    ''' <summary>
    ''' sutun1 holds the byte for the leftmost column of buttons (the bir* buttons at x=20), sutun8
    ''' the rightmost (sekiz* at x=216).
    ''' </summary>
    Dim sutun1 As Integer = 0
    ''' <summary>
    ''' Like sutun1, each of sutun2 to sutun8 ranges from 0 to 255 (1+2+4+8+16+32+64+128) as long as
    ''' it equals the sum of the weights of its column's buttons whose RightToLeft is Yes. The click
    ''' handlers depend on that match, because they add or subtract using only the clicked button's
    ''' own flag.
    ''' </summary>
    Dim sutun2 As Integer = 0
    Dim sutun3 As Integer = 0
    Dim sutun4 As Integer = 0
    Dim sutun5 As Integer = 0
    Dim sutun6 As Integer = 0
    Dim sutun7 As Integer = 0
    Dim sutun8 As Integer = 0

    ''' <summary>
    ''' Builds both outputs from the current fields each time it is called. Any code that changes a
    ''' field must call it afterwards for the textboxes to match, so every grid handler, karart and
    ''' temizle end with it.
    ''' </summary>
    Sub yaz()
        ' Plain decimal list in column order, left to right. For example, sutun1 = 5 (weights 1
        ' and 4 on), sutun8 = 255 and the rest 0 gives "5,0,0,0,0,0,0,255".
        TextBox1.Text = sutun1 & "," & sutun2 & "," & sutun3 & "," & sutun4 & "," & sutun5 & "," & sutun6 & "," & sutun7 & "," & sutun8
        ' VB's Hex returns uppercase digits with no leading zeros, so the same values give
        ' "0x5,0x0,0x0,0x0,0x0,0x0,0x0,0xFF". Entries are not padded to two digits, so 5 prints as
        ' "0x5", not "0x05".
        TextBox2.Text = "0x" & Hex(sutun1) & ",0x" & Hex(sutun2) & ",0x" & Hex(sutun3) & ",0x" & Hex(sutun4) & ",0x" & Hex(sutun5) & ",0x" & Hex(sutun6) & ",0x" & Hex(sutun7) & ",0x" & Hex(sutun8)
    End Sub
    ''' <summary>
    ''' Sets every column to 255, which is all eight bits set. It changes only the fields: the
    ''' buttons' RightToLeft flags and images stay as they were.
    ''' </summary>
    Sub karart()
        sutun1 = 255
        sutun2 = 255
        sutun3 = 255
        sutun4 = 255
        sutun5 = 255
        sutun6 = 255
        sutun7 = 255
        sutun8 = 255
        ' Refreshes the textboxes last, so they show eight 255s and eight 0xFF entries.
        yaz()
    End Sub
    ''' <summary>
    ''' Resets every column to 0 and refreshes the display. Like karart, it changes only the fields
    ''' and leaves each button's flag and image untouched.
    ''' </summary>
    Sub temizle()
        sutun1 = 0
        sutun2 = 0
        sutun3 = 0
        sutun4 = 0
        sutun5 = 0
        sutun6 = 0
        sutun7 = 0
        sutun8 = 0
        ' After this call both textboxes show the all-zero state, the same text the form shows
        ' when it first loads.
        yaz()
    End Sub
    ''' <summary>
    ''' Every grid handler follows one pattern. The button's RightToLeft value is its stored state,
    ''' with No meaning off. The handler flips it, swaps the background image to dotaktif or
    ''' dotpasif to match, and moves its column's field by the button's weight. This one carries
    ''' weight 1, the lowest bit of sutun1.
    ''' </summary>
    Friend Sub bir0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir0.Click
        ' In a single-line If, every colon-separated statement after Then runs only when the test
        ' is true, and every one after Else only when it is false, so the flag, image and sum
        ' always change together. Example: button off and sutun1 = 4; the click sets Yes, shows
        ' dotaktif and makes sutun1 = 5, and a second click brings it back to 4.
        If bir0.RightToLeft = Windows.Forms.RightToLeft.No Then bir0.RightToLeft = Windows.Forms.RightToLeft.Yes : bir0.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 1 Else bir0.RightToLeft = Windows.Forms.RightToLeft.No : bir0.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 1
        ' Sits outside the If so the textboxes refresh whether the button was turned on or off.
        yaz()
    End Sub

    Friend Sub bir2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir2.Click
        ' Weight 2, the second bit of sutun1. Turning it on with the column at 0 gives 2, shown as
        ' "2" and "0x2".
        If bir2.RightToLeft = Windows.Forms.RightToLeft.No Then bir2.RightToLeft = Windows.Forms.RightToLeft.Yes : bir2.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 2 Else bir2.RightToLeft = Windows.Forms.RightToLeft.No : bir2.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 2
        yaz()
    End Sub

    Friend Sub bir4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir4.Click
        ' Weight 4. With bir0 and bir2 already on (3), turning this one on makes sutun1 = 7.
        If bir4.RightToLeft = Windows.Forms.RightToLeft.No Then bir4.RightToLeft = Windows.Forms.RightToLeft.Yes : bir4.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 4 Else bir4.RightToLeft = Windows.Forms.RightToLeft.No : bir4.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 4
        yaz()
    End Sub

    Friend Sub bir8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir8.Click
        ' Weight 8. The four lowest buttons together make 15, shown as 0xF, the largest value that
        ' still prints as one hex digit.
        If bir8.RightToLeft = Windows.Forms.RightToLeft.No Then bir8.RightToLeft = Windows.Forms.RightToLeft.Yes : bir8.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 8 Else bir8.RightToLeft = Windows.Forms.RightToLeft.No : bir8.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 8
        yaz()
    End Sub
    Friend Sub bir16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir16.Click
        ' Weight 16. Turning it on alone gives 16, printed "0x10", the first value that needs two
        ' hex digits.
        If bir16.RightToLeft = Windows.Forms.RightToLeft.No Then bir16.RightToLeft = Windows.Forms.RightToLeft.Yes : bir16.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 16 Else bir16.RightToLeft = Windows.Forms.RightToLeft.No : bir16.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 16
        yaz()
    End Sub
    Friend Sub bir32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir32.Click
        ' Weight 32. With bir16 also on, the column is 48, shown as "0x30".
        If bir32.RightToLeft = Windows.Forms.RightToLeft.No Then bir32.RightToLeft = Windows.Forms.RightToLeft.Yes : bir32.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 32 Else bir32.RightToLeft = Windows.Forms.RightToLeft.No : bir32.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 32
        yaz()
    End Sub
    Friend Sub bir64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir64.Click
        ' Weight 64. With bir32 also on, the column is 96, shown as "0x60".
        If bir64.RightToLeft = Windows.Forms.RightToLeft.No Then bir64.RightToLeft = Windows.Forms.RightToLeft.Yes : bir64.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 64 Else bir64.RightToLeft = Windows.Forms.RightToLeft.No : bir64.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 64
        yaz()
    End Sub
    Friend Sub bir127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir127.Click
        ' This handler moves sutun1 by 128, the highest bit of the byte. With all eight buttons of
        ' the column on, the sum is 1+2+4+8+16+32+64+128 = 255, shown as "0xFF".
        If bir127.RightToLeft = Windows.Forms.RightToLeft.No Then bir127.RightToLeft = Windows.Forms.RightToLeft.Yes : bir127.BackgroundImage = My.Resources.dotaktif : sutun1 = sutun1 + 128 Else bir127.RightToLeft = Windows.Forms.RightToLeft.No : bir127.BackgroundImage = My.Resources.dotpasif : sutun1 = sutun1 - 128
        yaz()
    End Sub


    ''' <summary>
    ''' Second column from the left. Same toggle pattern, updating sutun2.
    ''' </summary>
    Friend Sub iki0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki0.Click
        ' The weights and order are the same as in the first column. Example: with only iki0 on,
        ' sutun2 = 1, so the textboxes read "0,1,0,0,0,0,0,0" and
        ' "0x0,0x1,0x0,0x0,0x0,0x0,0x0,0x0".
        If iki0.RightToLeft = Windows.Forms.RightToLeft.No Then iki0.RightToLeft = Windows.Forms.RightToLeft.Yes : iki0.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 1 Else iki0.RightToLeft = Windows.Forms.RightToLeft.No : iki0.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 1
        yaz()
    End Sub

    Friend Sub iki2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki2.Click
        If iki2.RightToLeft = Windows.Forms.RightToLeft.No Then iki2.RightToLeft = Windows.Forms.RightToLeft.Yes : iki2.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 2 Else iki2.RightToLeft = Windows.Forms.RightToLeft.No : iki2.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 2
        yaz()
    End Sub

    Friend Sub iki4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki4.Click
        ' Weight 4 for sutun2. With iki0 and iki2 also on, the column reads 7.
        If iki4.RightToLeft = Windows.Forms.RightToLeft.No Then iki4.RightToLeft = Windows.Forms.RightToLeft.Yes : iki4.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 4 Else iki4.RightToLeft = Windows.Forms.RightToLeft.No : iki4.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 4
        yaz()
    End Sub

    Friend Sub iki8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki8.Click
        If iki8.RightToLeft = Windows.Forms.RightToLeft.No Then iki8.RightToLeft = Windows.Forms.RightToLeft.Yes : iki8.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 8 Else iki8.RightToLeft = Windows.Forms.RightToLeft.No : iki8.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 8
        yaz()
    End Sub
    Friend Sub iki16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki16.Click
        ' Weight 16 for sutun2. Turning it on with iki0 already on gives 17, shown as "0x11".
        If iki16.RightToLeft = Windows.Forms.RightToLeft.No Then iki16.RightToLeft = Windows.Forms.RightToLeft.Yes : iki16.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 16 Else iki16.RightToLeft = Windows.Forms.RightToLeft.No : iki16.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 16
        yaz()
    End Sub
    Friend Sub iki32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki32.Click
        If iki32.RightToLeft = Windows.Forms.RightToLeft.No Then iki32.RightToLeft = Windows.Forms.RightToLeft.Yes : iki32.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 32 Else iki32.RightToLeft = Windows.Forms.RightToLeft.No : iki32.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 32
        yaz()
    End Sub
    Friend Sub iki64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki64.Click
        If iki64.RightToLeft = Windows.Forms.RightToLeft.No Then iki64.RightToLeft = Windows.Forms.RightToLeft.Yes : iki64.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 64 Else iki64.RightToLeft = Windows.Forms.RightToLeft.No : iki64.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 64
        yaz()
    End Sub
    Friend Sub iki127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki127.Click
        ' Weight 128 for sutun2. With only iki0 also on, the column becomes 129, shown as "0x81".
        If iki127.RightToLeft = Windows.Forms.RightToLeft.No Then iki127.RightToLeft = Windows.Forms.RightToLeft.Yes : iki127.BackgroundImage = My.Resources.dotaktif : sutun2 = sutun2 + 128 Else iki127.RightToLeft = Windows.Forms.RightToLeft.No : iki127.BackgroundImage = My.Resources.dotpasif : sutun2 = sutun2 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Third column, updating sutun3.
    ''' </summary>
    Friend Sub uc0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc0.Click
        ' The weights run from 1 to 128 in the same order as the first two columns. With uc0, uc2
        ' and uc4 on, sutun3 = 7.
        If uc0.RightToLeft = Windows.Forms.RightToLeft.No Then uc0.RightToLeft = Windows.Forms.RightToLeft.Yes : uc0.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 1 Else uc0.RightToLeft = Windows.Forms.RightToLeft.No : uc0.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 1
        yaz()
    End Sub
    Friend Sub uc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc2.Click
        If uc2.RightToLeft = Windows.Forms.RightToLeft.No Then uc2.RightToLeft = Windows.Forms.RightToLeft.Yes : uc2.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 2 Else uc2.RightToLeft = Windows.Forms.RightToLeft.No : uc2.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 2
        yaz()
    End Sub
    Friend Sub uc4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc4.Click
        If uc4.RightToLeft = Windows.Forms.RightToLeft.No Then uc4.RightToLeft = Windows.Forms.RightToLeft.Yes : uc4.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 4 Else uc4.RightToLeft = Windows.Forms.RightToLeft.No : uc4.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 4
        yaz()
    End Sub
    Friend Sub uc8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc8.Click
        ' Weight 8 for sutun3. Together with uc0 it gives 9, which prints the same in decimal and
        ' hex apart from the prefix.
        If uc8.RightToLeft = Windows.Forms.RightToLeft.No Then uc8.RightToLeft = Windows.Forms.RightToLeft.Yes : uc8.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 8 Else uc8.RightToLeft = Windows.Forms.RightToLeft.No : uc8.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 8
        yaz()
    End Sub
    Friend Sub uc16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc16.Click
        If uc16.RightToLeft = Windows.Forms.RightToLeft.No Then uc16.RightToLeft = Windows.Forms.RightToLeft.Yes : uc16.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 16 Else uc16.RightToLeft = Windows.Forms.RightToLeft.No : uc16.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 16
        yaz()
    End Sub
    Friend Sub uc32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc32.Click
        If uc32.RightToLeft = Windows.Forms.RightToLeft.No Then uc32.RightToLeft = Windows.Forms.RightToLeft.Yes : uc32.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 32 Else uc32.RightToLeft = Windows.Forms.RightToLeft.No : uc32.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 32
        yaz()
    End Sub
    Friend Sub uc64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc64.Click
        If uc64.RightToLeft = Windows.Forms.RightToLeft.No Then uc64.RightToLeft = Windows.Forms.RightToLeft.Yes : uc64.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 64 Else uc64.RightToLeft = Windows.Forms.RightToLeft.No : uc64.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 64
        yaz()
    End Sub
    Friend Sub uc127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc127.Click
        ' Turning a button off subtracts its weight. If sutun3 is 255 because all eight buttons
        ' were clicked on, clicking this one leaves 127, shown as "0x7F".
        If uc127.RightToLeft = Windows.Forms.RightToLeft.No Then uc127.RightToLeft = Windows.Forms.RightToLeft.Yes : uc127.BackgroundImage = My.Resources.dotaktif : sutun3 = sutun3 + 128 Else uc127.RightToLeft = Windows.Forms.RightToLeft.No : uc127.BackgroundImage = My.Resources.dotpasif : sutun3 = sutun3 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Fourth column, updating sutun4.
    ''' </summary>
    Friend Sub dort0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort0.Click
        ' Each click is its own inverse: on and then off returns sutun4 to its previous value,
        ' because the same weight 1 is added and then subtracted.
        If dort0.RightToLeft = Windows.Forms.RightToLeft.No Then dort0.RightToLeft = Windows.Forms.RightToLeft.Yes : dort0.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 1 Else dort0.RightToLeft = Windows.Forms.RightToLeft.No : dort0.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 1
        yaz()
    End Sub

    Friend Sub dort2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort2.Click
        If dort2.RightToLeft = Windows.Forms.RightToLeft.No Then dort2.RightToLeft = Windows.Forms.RightToLeft.Yes : dort2.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 2 Else dort2.RightToLeft = Windows.Forms.RightToLeft.No : dort2.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 2
        yaz()
    End Sub
    Friend Sub dort4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort4.Click
        If dort4.RightToLeft = Windows.Forms.RightToLeft.No Then dort4.RightToLeft = Windows.Forms.RightToLeft.Yes : dort4.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 4 Else dort4.RightToLeft = Windows.Forms.RightToLeft.No : dort4.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 4
        yaz()
    End Sub
    Friend Sub dort8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort8.Click
        ' Weight 8 for sutun4. With dort0 and dort2 also on, the column reads 11, shown as "0xB".
        If dort8.RightToLeft = Windows.Forms.RightToLeft.No Then dort8.RightToLeft = Windows.Forms.RightToLeft.Yes : dort8.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 8 Else dort8.RightToLeft = Windows.Forms.RightToLeft.No : dort8.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 8
        yaz()
    End Sub
    Friend Sub dort16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort16.Click
        If dort16.RightToLeft = Windows.Forms.RightToLeft.No Then dort16.RightToLeft = Windows.Forms.RightToLeft.Yes : dort16.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 16 Else dort16.RightToLeft = Windows.Forms.RightToLeft.No : dort16.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 16
        yaz()
    End Sub
    Friend Sub dort32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort32.Click
        If dort32.RightToLeft = Windows.Forms.RightToLeft.No Then dort32.RightToLeft = Windows.Forms.RightToLeft.Yes : dort32.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 32 Else dort32.RightToLeft = Windows.Forms.RightToLeft.No : dort32.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 32
        yaz()
    End Sub
    Friend Sub dort64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort64.Click
        If dort64.RightToLeft = Windows.Forms.RightToLeft.No Then dort64.RightToLeft = Windows.Forms.RightToLeft.Yes : dort64.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 64 Else dort64.RightToLeft = Windows.Forms.RightToLeft.No : dort64.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 64
        yaz()
    End Sub
    Friend Sub dort127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort127.Click
        ' Weight 128 for sutun4. With dort64 also on, the column is 192, shown as "0xC0".
        If dort127.RightToLeft = Windows.Forms.RightToLeft.No Then dort127.RightToLeft = Windows.Forms.RightToLeft.Yes : dort127.BackgroundImage = My.Resources.dotaktif : sutun4 = sutun4 + 128 Else dort127.RightToLeft = Windows.Forms.RightToLeft.No : dort127.BackgroundImage = My.Resources.dotpasif : sutun4 = sutun4 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Fifth column, updating sutun5.
    ''' </summary>
    Friend Sub bes0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes0.Click
        ' sutun5 is the fifth entry in both textbox lists. With only this button on, they read
        ' "0,0,0,0,1,0,0,0" and "0x0,0x0,0x0,0x0,0x1,0x0,0x0,0x0".
        If bes0.RightToLeft = Windows.Forms.RightToLeft.No Then bes0.RightToLeft = Windows.Forms.RightToLeft.Yes : bes0.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 1 Else bes0.RightToLeft = Windows.Forms.RightToLeft.No : bes0.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 1
        yaz()
    End Sub

    Friend Sub bes2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes2.Click
        If bes2.RightToLeft = Windows.Forms.RightToLeft.No Then bes2.RightToLeft = Windows.Forms.RightToLeft.Yes : bes2.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 2 Else bes2.RightToLeft = Windows.Forms.RightToLeft.No : bes2.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 2
        yaz()
    End Sub
    Friend Sub bes4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes4.Click
        If bes4.RightToLeft = Windows.Forms.RightToLeft.No Then bes4.RightToLeft = Windows.Forms.RightToLeft.Yes : bes4.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 4 Else bes4.RightToLeft = Windows.Forms.RightToLeft.No : bes4.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 4
        yaz()
    End Sub
    Friend Sub bes8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes8.Click
        If bes8.RightToLeft = Windows.Forms.RightToLeft.No Then bes8.RightToLeft = Windows.Forms.RightToLeft.Yes : bes8.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 8 Else bes8.RightToLeft = Windows.Forms.RightToLeft.No : bes8.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 8
        yaz()
    End Sub
    Friend Sub bes16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes16.Click
        ' Weight 16 for sutun5. With bes32 also on, the column is 48, shown as "0x30".
        If bes16.RightToLeft = Windows.Forms.RightToLeft.No Then bes16.RightToLeft = Windows.Forms.RightToLeft.Yes : bes16.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 16 Else bes16.RightToLeft = Windows.Forms.RightToLeft.No : bes16.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 16
        yaz()
    End Sub
    Friend Sub bes32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes32.Click
        If bes32.RightToLeft = Windows.Forms.RightToLeft.No Then bes32.RightToLeft = Windows.Forms.RightToLeft.Yes : bes32.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 32 Else bes32.RightToLeft = Windows.Forms.RightToLeft.No : bes32.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 32
        yaz()
    End Sub
    Friend Sub bes64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes64.Click
        If bes64.RightToLeft = Windows.Forms.RightToLeft.No Then bes64.RightToLeft = Windows.Forms.RightToLeft.Yes : bes64.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 64 Else bes64.RightToLeft = Windows.Forms.RightToLeft.No : bes64.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 64
        yaz()
    End Sub
    Friend Sub bes127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes127.Click
        ' Weight 128 for sutun5. With bes0 to bes64 all on as well, the column reaches 255.
        If bes127.RightToLeft = Windows.Forms.RightToLeft.No Then bes127.RightToLeft = Windows.Forms.RightToLeft.Yes : bes127.BackgroundImage = My.Resources.dotaktif : sutun5 = sutun5 + 128 Else bes127.RightToLeft = Windows.Forms.RightToLeft.No : bes127.BackgroundImage = My.Resources.dotpasif : sutun5 = sutun5 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Sixth column, updating sutun6.
    ''' </summary>
    Friend Sub alti0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti0.Click
        ' sutun6 is the sixth entry in both lists. This button adds or removes weight 1.
        If alti0.RightToLeft = Windows.Forms.RightToLeft.No Then alti0.RightToLeft = Windows.Forms.RightToLeft.Yes : alti0.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 1 Else alti0.RightToLeft = Windows.Forms.RightToLeft.No : alti0.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 1
        yaz()
    End Sub

    Friend Sub alti2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti2.Click
        If alti2.RightToLeft = Windows.Forms.RightToLeft.No Then alti2.RightToLeft = Windows.Forms.RightToLeft.Yes : alti2.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 2 Else alti2.RightToLeft = Windows.Forms.RightToLeft.No : alti2.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 2
        yaz()
    End Sub
    Friend Sub alti4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti4.Click
        If alti4.RightToLeft = Windows.Forms.RightToLeft.No Then alti4.RightToLeft = Windows.Forms.RightToLeft.Yes : alti4.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 4 Else alti4.RightToLeft = Windows.Forms.RightToLeft.No : alti4.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 4
        yaz()
    End Sub
    Friend Sub alti8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti8.Click
        If alti8.RightToLeft = Windows.Forms.RightToLeft.No Then alti8.RightToLeft = Windows.Forms.RightToLeft.Yes : alti8.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 8 Else alti8.RightToLeft = Windows.Forms.RightToLeft.No : alti8.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 8
        yaz()
    End Sub
    Friend Sub alti16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti16.Click
        ' Weight 16 for sutun6. With alti64 also on, the column is 80, shown as "0x50".
        If alti16.RightToLeft = Windows.Forms.RightToLeft.No Then alti16.RightToLeft = Windows.Forms.RightToLeft.Yes : alti16.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 16 Else alti16.RightToLeft = Windows.Forms.RightToLeft.No : alti16.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 16
        yaz()
    End Sub
    Friend Sub alti32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti32.Click
        If alti32.RightToLeft = Windows.Forms.RightToLeft.No Then alti32.RightToLeft = Windows.Forms.RightToLeft.Yes : alti32.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 32 Else alti32.RightToLeft = Windows.Forms.RightToLeft.No : alti32.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 32
        yaz()
    End Sub
    Friend Sub alti64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti64.Click
        If alti64.RightToLeft = Windows.Forms.RightToLeft.No Then alti64.RightToLeft = Windows.Forms.RightToLeft.Yes : alti64.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 64 Else alti64.RightToLeft = Windows.Forms.RightToLeft.No : alti64.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 64
        yaz()
    End Sub
    Friend Sub alti127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti127.Click
        ' Weight 128 for sutun6. Turning it off when the column is 130 (this button plus alti2)
        ' leaves 2.
        If alti127.RightToLeft = Windows.Forms.RightToLeft.No Then alti127.RightToLeft = Windows.Forms.RightToLeft.Yes : alti127.BackgroundImage = My.Resources.dotaktif : sutun6 = sutun6 + 128 Else alti127.RightToLeft = Windows.Forms.RightToLeft.No : alti127.BackgroundImage = My.Resources.dotpasif : sutun6 = sutun6 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Seventh column, updating sutun7.
    ''' </summary>
    Friend Sub yedi0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi0.Click
        ' sutun7 is the seventh entry in both lists. This button adds or removes weight 1.
        If yedi0.RightToLeft = Windows.Forms.RightToLeft.No Then yedi0.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi0.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 1 Else yedi0.RightToLeft = Windows.Forms.RightToLeft.No : yedi0.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 1
        yaz()
    End Sub

    Friend Sub yedi2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi2.Click
        If yedi2.RightToLeft = Windows.Forms.RightToLeft.No Then yedi2.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi2.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 2 Else yedi2.RightToLeft = Windows.Forms.RightToLeft.No : yedi2.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 2
        yaz()
    End Sub
    Friend Sub yedi4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi4.Click
        If yedi4.RightToLeft = Windows.Forms.RightToLeft.No Then yedi4.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi4.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 4 Else yedi4.RightToLeft = Windows.Forms.RightToLeft.No : yedi4.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 4
        yaz()
    End Sub
    Friend Sub yedi8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi8.Click
        If yedi8.RightToLeft = Windows.Forms.RightToLeft.No Then yedi8.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi8.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 8 Else yedi8.RightToLeft = Windows.Forms.RightToLeft.No : yedi8.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 8
        yaz()
    End Sub
    Friend Sub yedi16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi16.Click
        ' Weight 16 for sutun7. With yedi0 also on, the column is 17, shown as "0x11".
        If yedi16.RightToLeft = Windows.Forms.RightToLeft.No Then yedi16.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi16.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 16 Else yedi16.RightToLeft = Windows.Forms.RightToLeft.No : yedi16.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 16
        yaz()
    End Sub
    Friend Sub yedi32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi32.Click
        If yedi32.RightToLeft = Windows.Forms.RightToLeft.No Then yedi32.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi32.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 32 Else yedi32.RightToLeft = Windows.Forms.RightToLeft.No : yedi32.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 32
        yaz()
    End Sub
    Friend Sub yedi64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi64.Click
        If yedi64.RightToLeft = Windows.Forms.RightToLeft.No Then yedi64.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi64.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 64 Else yedi64.RightToLeft = Windows.Forms.RightToLeft.No : yedi64.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 64
        yaz()
    End Sub
    Friend Sub yedi127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles yedi127.Click
        ' Weight 128 for sutun7. With yedi2 also on, the column is 130, shown as "0x82".
        If yedi127.RightToLeft = Windows.Forms.RightToLeft.No Then yedi127.RightToLeft = Windows.Forms.RightToLeft.Yes : yedi127.BackgroundImage = My.Resources.dotaktif : sutun7 = sutun7 + 128 Else yedi127.RightToLeft = Windows.Forms.RightToLeft.No : yedi127.BackgroundImage = My.Resources.dotpasif : sutun7 = sutun7 - 128
        yaz()
    End Sub

    ''' <summary>
    ''' Rightmost column, updating sutun8.
    ''' </summary>
    Friend Sub sekiz0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz0.Click
        ' sutun8 is the last entry in both lists, so no comma follows its value. This button adds
        ' or removes weight 1.
        If sekiz0.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz0.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz0.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 1 Else sekiz0.RightToLeft = Windows.Forms.RightToLeft.No : sekiz0.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 1
        yaz()
    End Sub

    Friend Sub sekiz2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz2.Click
        If sekiz2.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz2.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz2.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 2 Else sekiz2.RightToLeft = Windows.Forms.RightToLeft.No : sekiz2.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 2
        yaz()
    End Sub
    Friend Sub sekiz4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz4.Click
        If sekiz4.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz4.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz4.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 4 Else sekiz4.RightToLeft = Windows.Forms.RightToLeft.No : sekiz4.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 4
        yaz()
    End Sub
    Friend Sub sekiz8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz8.Click
        If sekiz8.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz8.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz8.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 8 Else sekiz8.RightToLeft = Windows.Forms.RightToLeft.No : sekiz8.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 8
        yaz()
    End Sub
    Friend Sub sekiz16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz16.Click
        ' Weight 16 for sutun8. With sekiz4 and sekiz8 also on, the column reads 28, shown as
        ' "0x1C".
        If sekiz16.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz16.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz16.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 16 Else sekiz16.RightToLeft = Windows.Forms.RightToLeft.No : sekiz16.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 16
        yaz()
    End Sub
    Friend Sub sekiz32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz32.Click
        If sekiz32.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz32.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz32.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 32 Else sekiz32.RightToLeft = Windows.Forms.RightToLeft.No : sekiz32.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 32
        yaz()
    End Sub
    Friend Sub sekiz64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz64.Click
        If sekiz64.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz64.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz64.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 64 Else sekiz64.RightToLeft = Windows.Forms.RightToLeft.No : sekiz64.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 64
        yaz()
    End Sub
    Friend Sub sekiz127_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sekiz127.Click
        ' Weight 128 for sutun8. If every other sekiz button is on, the column is 127, and turning
        ' this one on makes it 255.
        If sekiz127.RightToLeft = Windows.Forms.RightToLeft.No Then sekiz127.RightToLeft = Windows.Forms.RightToLeft.Yes : sekiz127.BackgroundImage = My.Resources.dotaktif : sutun8 = sutun8 + 128 Else sekiz127.RightToLeft = Windows.Forms.RightToLeft.No : sekiz127.BackgroundImage = My.Resources.dotpasif : sutun8 = sutun8 - 128
        yaz()
    End Sub

    Private Sub Form_dot_matrix_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs after this form has closed. It puts Form1's default instance back into the Normal
        ' window state.
        Form1.WindowState = FormWindowState.Normal
        ' Disposes this form and its controls once it has closed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' On open this shows "0,0,0,0,0,0,0,0" and "0x0,0x0,0x0,0x0,0x0,0x0,0x0,0x0".
    ''' </summary>
    Private Sub Form_dot_matrix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Writes the field values, all still 0 from their initializers, into both textboxes before
        ' any grid button is clicked.
        yaz()
    End Sub
    Private Sub butontemizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontemizle.Click
        ' The module routine runs first and the form's own temizle last. That way the last write
        ' to the textboxes is yaz with every field at 0.
        Module_dotmatrix_temizle.temizle()
        temizle()
    End Sub

    Private Sub butonkarart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butonkarart.Click
        ' Same order as clearing: the module routine runs first, then karart sets each field to
        ' 255, and its yaz writes "255" and "0xFF" eight times.
        Module_dotmatrix_karart.karart()
        karart()
    End Sub
    ''' <summary>
    ''' Unlike the other two buttons, this handler neither changes sutun1..sutun8 nor calls yaz
    ''' itself.
    ''' </summary>
    Private Sub butontersle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontersle.Click
        ' Because the fields are left alone here, the next grid click recomputes both textboxes
        ' from the unchanged sutun values.
        Module_dotmatrix_tersle.tersle()
    End Sub

    Private Sub BilgiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilgiToolStripMenuItem.Click
        ' Shows an information box titled with this form's caption. Its Turkish text says these
        ' codes are for dot matrix displays with common-cathode columns, and that the codes for
        ' common-anode displays can be seen by clicking the "Hepsini Tersle" button.
        MsgBox("Buradaki kodlar sütunları Ortak Katotlu olan DotMatrix displayler içindir. " & vbCrLf & "Ortak Anotlu display için gerekli kodları ""Hepsini Tersle"" butonuna tıklayarak görebilirsiniz.", MsgBoxStyle.Information, Me.Text)
    End Sub
End Class
