''' <summary>
''' Drives two dot-matrix forms from code by calling their Click handlers directly, one after
''' another, in a fixed order. tersle works on Form_dot_matrix with eight groups of eight handlers,
''' and dot_8x16_tersle works on Form_dotmatris_8x16 with sixteen groups of eight. Neither routine
''' keeps state of its own or returns a value; every effect comes from the handlers, which run
''' synchronously on the calling thread in the order written. Both reach the forms through their
''' type names, which in VB resolves to each form's default instance, so a separately created
''' instance of either form is not affected by these calls.
''' </summary>
Module Module_dotmatrix_tersle
    ''' <summary>
    ''' Runs 64 handlers on Form_dot_matrix: for each of the eight groups from bir to sekiz, the
    ''' handlers with suffixes 0, 2, 4, 8, 16, 32, 64 and 127, in that order. Nothing is caught
    ''' here, so an exception in any handler ends the sweep and the later handlers never run.
    ''' </summary>
    Sub tersle()

        ' Sender and EventArgs are both passed as Nothing, so every handler called here has to
        ' work without reading its arguments; one that touches sender or e would throw a
        ' NullReferenceException and stop the rest of the sweep. The handlers must also be
        ' declared Friend or Public on the form, or this module cannot call them.
        Form_dot_matrix.bir0_Click(Nothing, Nothing)
        Form_dot_matrix.bir2_Click(Nothing, Nothing)
        Form_dot_matrix.bir4_Click(Nothing, Nothing)
        Form_dot_matrix.bir8_Click(Nothing, Nothing)
        Form_dot_matrix.bir16_Click(Nothing, Nothing)
        Form_dot_matrix.bir32_Click(Nothing, Nothing)
        Form_dot_matrix.bir64_Click(Nothing, Nothing)
        ' This group ends with suffix 127, as do all eight groups in this routine, whereas
        ' dot_8x16_tersle ends its groups with 128; the two forms use different names for their
        ' last handler, so lines cannot be copied between the routines unchanged.
        Form_dot_matrix.bir127_Click(Nothing, Nothing)

        ' The calls are listed by hand rather than looped over, so adding, removing or renaming a
        ' handler on the form means editing the matching line here as well.
        Form_dot_matrix.iki0_Click(Nothing, Nothing)
        Form_dot_matrix.iki2_Click(Nothing, Nothing)
        Form_dot_matrix.iki4_Click(Nothing, Nothing)
        Form_dot_matrix.iki8_Click(Nothing, Nothing)
        Form_dot_matrix.iki16_Click(Nothing, Nothing)
        Form_dot_matrix.iki32_Click(Nothing, Nothing)
        Form_dot_matrix.iki64_Click(Nothing, Nothing)
        Form_dot_matrix.iki127_Click(Nothing, Nothing)

        ' Each call completes before the next starts, so when this group begins all sixteen
        ' handlers of bir and iki have already run.
        Form_dot_matrix.uc0_Click(Nothing, Nothing)
        Form_dot_matrix.uc2_Click(Nothing, Nothing)
        Form_dot_matrix.uc4_Click(Nothing, Nothing)
        Form_dot_matrix.uc8_Click(Nothing, Nothing)
        Form_dot_matrix.uc16_Click(Nothing, Nothing)
        Form_dot_matrix.uc32_Click(Nothing, Nothing)
        Form_dot_matrix.uc64_Click(Nothing, Nothing)
        Form_dot_matrix.uc127_Click(Nothing, Nothing)

        ' Groups follow the order bir, iki, uc, dort, bes, alti, yedi, sekiz; dot_8x16_tersle
        ' keeps the same order for its first eight groups.
        Form_dot_matrix.dort0_Click(Nothing, Nothing)
        Form_dot_matrix.dort2_Click(Nothing, Nothing)
        Form_dot_matrix.dort4_Click(Nothing, Nothing)
        Form_dot_matrix.dort8_Click(Nothing, Nothing)
        Form_dot_matrix.dort16_Click(Nothing, Nothing)
        Form_dot_matrix.dort32_Click(Nothing, Nothing)
        Form_dot_matrix.dort64_Click(Nothing, Nothing)
        Form_dot_matrix.dort127_Click(Nothing, Nothing)


        Form_dot_matrix.bes0_Click(Nothing, Nothing)
        Form_dot_matrix.bes2_Click(Nothing, Nothing)
        Form_dot_matrix.bes4_Click(Nothing, Nothing)
        Form_dot_matrix.bes8_Click(Nothing, Nothing)
        Form_dot_matrix.bes16_Click(Nothing, Nothing)
        Form_dot_matrix.bes32_Click(Nothing, Nothing)
        Form_dot_matrix.bes64_Click(Nothing, Nothing)
        Form_dot_matrix.bes127_Click(Nothing, Nothing)

        ' Within every group the suffixes rise in the same sequence, so the 0 handler of each
        ' group always runs first and the highest-suffix handler last.
        Form_dot_matrix.alti0_Click(Nothing, Nothing)
        Form_dot_matrix.alti2_Click(Nothing, Nothing)
        Form_dot_matrix.alti4_Click(Nothing, Nothing)
        Form_dot_matrix.alti8_Click(Nothing, Nothing)
        Form_dot_matrix.alti16_Click(Nothing, Nothing)
        Form_dot_matrix.alti32_Click(Nothing, Nothing)
        Form_dot_matrix.alti64_Click(Nothing, Nothing)
        Form_dot_matrix.alti127_Click(Nothing, Nothing)

        Form_dot_matrix.yedi0_Click(Nothing, Nothing)
        Form_dot_matrix.yedi2_Click(Nothing, Nothing)
        Form_dot_matrix.yedi4_Click(Nothing, Nothing)
        Form_dot_matrix.yedi8_Click(Nothing, Nothing)
        Form_dot_matrix.yedi16_Click(Nothing, Nothing)
        Form_dot_matrix.yedi32_Click(Nothing, Nothing)
        Form_dot_matrix.yedi64_Click(Nothing, Nothing)
        Form_dot_matrix.yedi127_Click(Nothing, Nothing)

        ' sekiz is the last group on this form; tersle stops here, while dot_8x16_tersle continues
        ' with dokuz through onalti.
        Form_dot_matrix.sekiz0_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz2_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz4_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz8_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz16_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz32_Click(Nothing, Nothing)
        Form_dot_matrix.sekiz64_Click(Nothing, Nothing)
        ' Last call of tersle; once it returns, all 64 handlers have run and control goes back to
        ' the caller with no result.
        Form_dot_matrix.sekiz127_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Runs 128 handlers on Form_dotmatris_8x16: sixteen groups from bir to onalti, each with
    ''' suffixes 0, 2, 4, 8, 16, 32, 64 and 128 in that order. It shares no code or state with
    ''' tersle, so calling one does not touch the other form, and the same rules about Nothing
    ''' arguments and uncaught exceptions apply.
    ''' </summary>
    Sub dot_8x16_tersle()

        ' Referencing Form_dotmatris_8x16 by its type name creates the default instance if none
        ' exists yet, so calling this routine before the form has been opened acts on a form that
        ' is not on screen.
        Form_dotmatris_8x16.bir0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bir64_Click(Nothing, Nothing)
        ' Suffix 128 here, not 127 as in tersle; the names must match the handlers declared on
        ' Form_dotmatris_8x16, or the module does not compile.
        Form_dotmatris_8x16.bir128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.iki0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.iki128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.uc0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.uc128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.dort0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dort128_Click(Nothing, Nothing)


        Form_dotmatris_8x16.bes0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.bes128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.alti0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.alti128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.yedi0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.yedi128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.sekiz0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.sekiz128_Click(Nothing, Nothing)

        ' dokuz through onalti exist only on this form; these eight groups add 64 calls beyond the
        ' count that tersle makes.
        Form_dotmatris_8x16.dokuz0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.dokuz128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.on0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.on128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.onbir0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbir128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.oniki0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.oniki128_Click(Nothing, Nothing)

        ' The same eight-suffix pattern holds for every remaining group down to onalti, each group
        ' finishing before the next begins.
        Form_dotmatris_8x16.onuc0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onuc128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.ondort0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.ondort128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.onbes0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes64_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onbes128_Click(Nothing, Nothing)

        Form_dotmatris_8x16.onalti0_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti2_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti4_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti8_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti16_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti32_Click(Nothing, Nothing)
        Form_dotmatris_8x16.onalti64_Click(Nothing, Nothing)
        ' Last call of the sweep; once it returns, all 128 handlers have run in sequence and
        ' control goes back to the caller with no result.
        Form_dotmatris_8x16.onalti128_Click(Nothing, Nothing)

    End Sub




End Module
