''' <summary>
''' Copies Form1's decimal and hex code strings into the two text boxes of Form_ccs_code.
''' </summary>
Module Module_ccs_code
    Sub bak()
        Form_ccs_code.Text_dec.Text = Form1.ccscdeckodu
        Form_ccs_code.Text_hex.Text = Form1.ccschexkodu
    End Sub
End Module
