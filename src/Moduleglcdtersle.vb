''' <summary>
''' Invokes the click handler of each of the 35 Form_glcd_karakter controls once, as if every
''' control had been clicked in turn. The order runs group by group (bir, iki, uc, dort, bes) and
''' suffix 0 to 6 within each group.
''' </summary>
Module Moduleglcdtersle

    Public Sub tersle()
        ' Both sender and the event arguments are passed as Nothing, so a handler that reads
        ' either would raise a NullReferenceException. These calls compile only because the
        ' handlers are not Private on the form.
        Call Form_glcd_karakter.bir0_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir1_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir2_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir3_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir4_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir5_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bir6_Click(Nothing, Nothing)

        Call Form_glcd_karakter.iki0_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki1_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki2_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki3_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki4_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki5_Click(Nothing, Nothing)
        Call Form_glcd_karakter.iki6_Click(Nothing, Nothing)

        Call Form_glcd_karakter.uc0_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc1_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc2_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc3_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc4_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc5_Click(Nothing, Nothing)
        Call Form_glcd_karakter.uc6_Click(Nothing, Nothing)

        Call Form_glcd_karakter.dort0_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort1_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort2_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort3_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort4_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort5_Click(Nothing, Nothing)
        Call Form_glcd_karakter.dort6_Click(Nothing, Nothing)

        ' Because this calls the handlers rather than setting properties, each control gets the
        ' same effect a real click gives it, so tersle follows any later change made to a handler.
        Call Form_glcd_karakter.bes0_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes1_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes2_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes3_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes4_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes5_Click(Nothing, Nothing)
        Call Form_glcd_karakter.bes6_Click(Nothing, Nothing)

    End Sub

End Module
