''' <summary>
''' Left-pads the binary text box with zeros until its length reaches MaxLength.
''' </summary>
Module Module_binary_sifirlari

    Sub binary_sifirekle()

        Dim Str_index As Integer
        Dim son As Integer
        ' For example, MaxLength 8 and text "101" give son = 4, so five zeros are added to make
        ' "00000101". A box that is already full gives -1, so the loop does not run.
        son = Form_bodh_ceviri.TextBox_binary.MaxLength - Form_bodh_ceviri.TextBox_binary.TextLength - 1

        For Str_index = 0 To son

            Form_bodh_ceviri.TextBox_binary.Text = "0" + Form_bodh_ceviri.TextBox_binary.Text

        Next

    End Sub


End Module
