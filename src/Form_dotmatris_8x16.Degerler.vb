' Keeps sixteen column values and shows them as a comma-separated decimal list and a 0x-prefixed
' hex list, one value per column of an 8x16 dot matrix. Each shown dot-button click toggles an
' on/off flag kept in the button's RightToLeft property, swaps its image, adds or subtracts that
' dot's bit weight in sutun1, then calls yaz to refresh both text boxes. karart and temizle set
' all sixteen columns at once, to 255 or 0, and refresh the same way.
Partial Public Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Columns are written in order sutun1 to sutun16, with no spaces. Hex gives uppercase digits
    ''' with no zero padding, so 5 shows as 0x5 and 200 as 0xC8.
    ''' </summary>
    Sub yaz()
        TextBox_8x16_dec.Text = sutun1 & "," & sutun2 & "," & sutun3 & "," & sutun4 & "," & sutun5 & "," & sutun6 & "," & sutun7 & "," & sutun8 & "," & sutun9 & "," & sutun10 & "," & sutun11 & "," & sutun12 & "," & sutun13 & "," & sutun14 & "," & sutun15 & "," & sutun16
        TextBox_8x16_hex.Text = "0x" & Hex(sutun1) & ",0x" & Hex(sutun2) & ",0x" & Hex(sutun3) & ",0x" & Hex(sutun4) & ",0x" & Hex(sutun5) & ",0x" & Hex(sutun6) & ",0x" & Hex(sutun7) & ",0x" & Hex(sutun8) & ",0x" & Hex(sutun9) & ",0x" & Hex(sutun10) & ",0x" & Hex(sutun11) & ",0x" & Hex(sutun12) & ",0x" & Hex(sutun13) & ",0x" & Hex(sutun14) & ",0x" & Hex(sutun15) & ",0x" & Hex(sutun16)
    End Sub
    ''' <summary>
    ''' 255 sets all eight bits, so every column reads 255 in the decimal box and 0xFF in the hex
    ''' box.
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
        sutun9 = 255
        sutun10 = 255
        sutun11 = 255
        sutun12 = 255
        sutun13 = 255
        sutun14 = 255
        sutun15 = 255
        sutun16 = 255
        yaz()
    End Sub
    ''' <summary>
    ''' Zero shows as 0 in the decimal box and 0x0 in the hex box.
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
        sutun9 = 0
        sutun10 = 0
        sutun11 = 0
        sutun12 = 0
        sutun13 = 0
        sutun14 = 0
        sutun15 = 0
        sutun16 = 0
        yaz()
    End Sub

    ''' <summary>
    ''' The button's RightToLeft value doubles as its dot state: No means off, Yes means on. The
    ''' running sum stays right only while this flag and sutun1 change together. For example, from
    ''' zero, turning on bir0, bir4 and bir32 gives 1+4+32=37, shown as 0x25.
    ''' </summary>
    Friend Sub bir0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir0.Click
        If bir0.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir0.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir0.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 1
        Else
            bir0.RightToLeft = Windows.Forms.RightToLeft.No
            bir0.BackgroundImage = My.Resources.dotpasif10
            ' Subtracting the same weight that was added on switch-on clears just this dot's bit.
            sutun1 = sutun1 - 1
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle with weight 2, the second bit of sutun1.
    ''' </summary>
    Friend Sub bir2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir2.Click
        If bir2.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir2.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir2.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 2
        Else
            bir2.RightToLeft = Windows.Forms.RightToLeft.No
            bir2.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle with weight 4.
    ''' </summary>
    Friend Sub bir4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir4.Click
        If bir4.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir4.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir4.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 4
        Else
            bir4.RightToLeft = Windows.Forms.RightToLeft.No
            bir4.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle with weight 8.
    ''' </summary>
    Friend Sub bir8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir8.Click
        If bir8.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir8.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir8.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 8
        Else
            bir8.RightToLeft = Windows.Forms.RightToLeft.No
            bir8.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle with weight 16.
    ''' </summary>
    Friend Sub bir16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir16.Click
        If bir16.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir16.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir16.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 16
        Else
            bir16.RightToLeft = Windows.Forms.RightToLeft.No
            bir16.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle with weight 32, the highest bit set by the handlers shown.
    ''' </summary>
    Friend Sub bir32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir32.Click
        If bir32.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir32.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir32.BackgroundImage = My.Resources.dotaktif10
            sutun1 = sutun1 + 32
        Else
            bir32.RightToLeft = Windows.Forms.RightToLeft.No
            bir32.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 32
        End If
        yaz()
    End Sub

End Class
