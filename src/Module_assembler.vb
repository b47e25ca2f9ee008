''' <summary>
''' Shows Form1's assembler hex code in Form_assembler's hex box, prefixed with a .db directive.
''' </summary>
Module Module_assembler
    Sub bak()
        Form_assembler.Text_hex.Text = ".db " + Form1.assembler_hex_kodu
    End Sub
End Module
