''' <summary>
''' Both routines reset the dot grids of their forms to the off state. Neither takes arguments or
''' returns anything, so after a call the caller has to redraw or re-read any state that depends on
''' the dots.
''' </summary>
Module Module_dotmatrix_temizle

    ''' <summary>
    ''' Resets all 64 dots on Form_dot_matrix: eight row groups of eight controls each.
    ''' Form_dot_matrix is reached through the Visual Basic default form instance. If the grid was
    ''' shown from a separate instance created with New, this routine changes the default instance
    ''' and not the one on screen. Referring to a default instance that does not exist yet creates
    ''' it, so calling this before the form is opened builds a hidden copy of it.
    ''' </summary>
    Sub temizle()

        ' Every dot gets the dotpasif image here. A control added to this grid later needs a line
        ' in this block and another in the RightToLeft block below. Otherwise it keeps whatever
        ' image or RightToLeft value it had before the clear.
        Form_dot_matrix.bir0.BackgroundImage = My.Resources.dotpasif
        ' Each statement reads Form_dot_matrix afresh through the default-instance property, and
        ' no local variable holds the form. If that instance has been closed and disposed, the
        ' next read builds a new one. These statements do not close the form themselves, so all 64
        ' writes normally reach the same instance. Any handler that runs during the writes must
        ' not close or dispose the form.
        Form_dot_matrix.bir2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bir4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bir8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bir16.BackgroundImage = My.Resources.dotpasif
        ' Setting BackgroundImage invalidates the dot, but the repaint waits until the UI thread
        ' next processes messages, normally after this routine returns. The 64 invalidations are
        ' then painted together, and the grid is not seen half cleared unless code inside the
        ' routine pumps messages.
        Form_dot_matrix.bir32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bir64.BackgroundImage = My.Resources.dotpasif
        ' On this form the last control in each row ends in 127. On Form_dotmatris_8x16 it ends in
        ' 128. Lines copied between the two routines must keep each form's own names, or the
        ' project will not compile against that form.
        Form_dot_matrix.bir127.BackgroundImage = My.Resources.dotpasif
        ' The iki group uses the same suffix list as bir: 0, 2, 4, 8, 16, 32, 64 and 127. A
        ' misspelled or absent control name fails at compile time against Form_dot_matrix's
        ' control fields, so a gap shows up as a build error and does not pass silently.
        Form_dot_matrix.iki0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.iki127.BackgroundImage = My.Resources.dotpasif
        ' My.Forms keeps its default instances per thread, so this routine must run on the UI
        ' thread that created the visible grid. Called from a worker thread, Form_dot_matrix would
        ' resolve to that thread's own instance. Every write here would then land on a form that
        ' is not on screen.
        Form_dot_matrix.uc0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.uc127.BackgroundImage = My.Resources.dotpasif
        ' The assignments do not depend on each other. Moving lines within this block changes only
        ' the order in which each dot's BackgroundImageChanged event fires, not the final images.
        Form_dot_matrix.dort0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.dort127.BackgroundImage = My.Resources.dotpasif
        ' If any statement throws, for example while fetching the resource, the routine stops
        ' there. Dots written before it are cleared, dots after it keep their old image, and no
        ' RightToLeft value is reset, because that block runs second. A caller that catches the
        ' error cannot assume the grid is off.
        Form_dot_matrix.bes0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.bes127.BackgroundImage = My.Resources.dotpasif
        ' Each line reads the dotpasif resource property on its own. The routine keeps no
        ' reference to reuse across the 64 assignments.
        Form_dot_matrix.alti0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.alti127.BackgroundImage = My.Resources.dotpasif
        ' Nothing is read before it is written, and no dot is skipped because it already looks
        ' off. Calling temizle twice in a row gives the same end state as calling it once, and an
        ' already cleared grid needs no special case.
        Form_dot_matrix.yedi0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.yedi127.BackgroundImage = My.Resources.dotpasif
        ' The sekiz group is the last one this routine writes. Nothing after sekiz127 is cleared
        ' on Form_dot_matrix.
        Form_dot_matrix.sekiz0.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz2.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz4.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz8.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz16.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz32.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz64.BackgroundImage = My.Resources.dotpasif
        Form_dot_matrix.sekiz127.BackgroundImage = My.Resources.dotpasif

        ' The second half of the reset puts RightToLeft back to No on the same 64 controls. The
        ' image and this property are both set for every dot, so after a clear the two agree on
        ' every control. Code that reads either one sees the same cleared grid. If a dot is left
        ' out of one block, the two properties can disagree for that dot.
        Form_dot_matrix.bir0.RightToLeft = RightToLeft.No
        ' RightToLeft is an ambient property whose default is Inherit. Assigning No stores an
        ' explicit value on each dot, so after a clear the dots stop following the form's own
        ' RightToLeft. If the form's setting changes later, these controls keep No until code sets
        ' them again.
        Form_dot_matrix.bir2.RightToLeft = RightToLeft.No
        Form_dot_matrix.bir4.RightToLeft = RightToLeft.No
        Form_dot_matrix.bir8.RightToLeft = RightToLeft.No
        Form_dot_matrix.bir16.RightToLeft = RightToLeft.No
        Form_dot_matrix.bir32.RightToLeft = RightToLeft.No
        Form_dot_matrix.bir64.RightToLeft = RightToLeft.No
        ' The RightToLeftChanged event fires only when the effective value actually changes. A dot
        ' already at No raises nothing here, so a handler on that event sees only the dots whose
        ' value was something else before the clear.
        Form_dot_matrix.bir127.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki0.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki2.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki4.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki8.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki16.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki32.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki64.RightToLeft = RightToLeft.No
        Form_dot_matrix.iki127.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc0.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc2.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc4.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc8.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc16.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc32.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc64.RightToLeft = RightToLeft.No
        Form_dot_matrix.uc127.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort0.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort2.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort4.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort8.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort16.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort32.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort64.RightToLeft = RightToLeft.No
        Form_dot_matrix.dort127.RightToLeft = RightToLeft.No
        ' This block uses the same row and suffix order as the image block. Keeping the two lists
        ' parallel lets them be compared line by line to check that the same 64 controls appear in
        ' both.
        Form_dot_matrix.bes0.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes2.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes4.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes8.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes16.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes32.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes64.RightToLeft = RightToLeft.No
        Form_dot_matrix.bes127.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti0.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti2.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti4.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti8.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti16.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti32.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti64.RightToLeft = RightToLeft.No
        Form_dot_matrix.alti127.RightToLeft = RightToLeft.No
        ' The two blocks run back to back with no check between them. For a moment every dot
        ' already shows dotpasif while its RightToLeft may still hold its earlier value. Only code
        ' that runs inside that window, such as a change-event handler, can observe the mismatch.
        Form_dot_matrix.yedi0.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi2.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi4.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi8.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi16.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi32.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi64.RightToLeft = RightToLeft.No
        Form_dot_matrix.yedi127.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz0.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz2.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz4.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz8.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz16.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz32.RightToLeft = RightToLeft.No
        Form_dot_matrix.sekiz64.RightToLeft = RightToLeft.No
        ' After this assignment every one of the 64 dots holds both dotpasif and No. The routine
        ' does not show, refresh or focus the form, so a hidden default instance created by this
        ' call stays hidden.
        Form_dot_matrix.sekiz127.RightToLeft = RightToLeft.No

    End Sub

    ''' <summary>
    ''' Resets all 128 dots on Form_dotmatris_8x16: sixteen row groups of eight controls each. This
    ''' form uses the dotpasif10 resource, not the dotpasif resource the other grid uses, so the two
    ''' routines cannot share a single image assignment. Like temizle, it works on the default
    ''' instance of its form and creates that instance if it does not exist yet. It touches nothing
    ''' on Form_dot_matrix, so clearing one grid leaves the other as it was.
    ''' </summary>
    Sub dot_8x16_temizle()
        ' First block: the off image for each of the 128 controls, in row-group order. Each group
        ' runs from the control ending in 0 to the one ending in 128, and the order within the
        ' block has no effect on the result. Adding a row group means adding eight lines here and
        ' eight in the RightToLeft block.
        Form_dotmatris_8x16.bir0.BackgroundImage = My.Resources.dotpasif10
        ' Neither clearing routine calls the other. A caller that wants both grids off must call
        ' temizle and dot_8x16_temizle separately, and each works on its own form's default
        ' instance.
        Form_dotmatris_8x16.bir2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bir4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bir8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bir16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bir32.BackgroundImage = My.Resources.dotpasif10
        ' Writing dotpasif here in place of dotpasif10 would still compile, because both are
        ' My.Resources properties. A mix-up between the two routines' images would therefore
        ' appear only on screen, not as a build error.
        Form_dotmatris_8x16.bir64.BackgroundImage = My.Resources.dotpasif10
        ' On this form the last control in each row ends in 128, not the 127 used on
        ' Form_dot_matrix.
        Form_dotmatris_8x16.bir128.BackgroundImage = My.Resources.dotpasif10
        ' Each block in this routine holds 16 group prefixes times the eight suffixes 0, 2, 4, 8,
        ' 16, 32, 64 and 128, which is 128 statements. That is twice the 64 in temizle and gives a
        ' quick count check after editing.
        Form_dotmatris_8x16.iki0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.iki128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.uc128.BackgroundImage = My.Resources.dotpasif10
        ' The per-thread default-instance rule applies here too. Run this routine on the UI thread
        ' that shows Form_dotmatris_8x16, or the writes reach a different instance.
        Form_dotmatris_8x16.dort0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dort128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.bes128.BackgroundImage = My.Resources.dotpasif10
        ' As in temizle, an exception partway through leaves earlier dots cleared and later ones
        ' unchanged. It also skips the whole RightToLeft block, so image and property can disagree
        ' after a failed call.
        Form_dotmatris_8x16.alti0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.alti128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.yedi128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.sekiz128.BackgroundImage = My.Resources.dotpasif10
        ' The dokuz group and the seven groups after it, on through onalti, appear only in this
        ' routine. Together with bir through sekiz they make the sixteen row groups of this form.
        Form_dotmatris_8x16.dokuz0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.dokuz128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.on128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbir128.BackgroundImage = My.Resources.dotpasif10
        ' No dot's current image is checked before writing. A repeated call, or a call on a grid
        ' that is already clear, ends in the same state without any special case.
        Form_dotmatris_8x16.oniki0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.oniki128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onuc128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.ondort128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes64.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onbes128.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti0.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti2.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti4.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti8.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti16.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti32.BackgroundImage = My.Resources.dotpasif10
        Form_dotmatris_8x16.onalti64.BackgroundImage = My.Resources.dotpasif10
        ' Once this write finishes, all 128 dots show dotpasif10. RightToLeft on each dot still
        ' holds its earlier value until the next block runs.
        Form_dotmatris_8x16.onalti128.BackgroundImage = My.Resources.dotpasif10
        ' Second block: RightToLeft goes back to No on the same 128 controls, matching the image
        ' reset above. There is no blank line between the two blocks here, so check both lists
        ' when adding or removing a row group. They must name exactly the same controls for the
        ' image and the property to stay in step after a clear.
        Form_dotmatris_8x16.bir0.RightToLeft = RightToLeft.No
        ' Assigning No replaces the ambient Inherit default with an explicit value on each of the
        ' 128 dots. After a clear, a later change to the form's RightToLeft no longer reaches
        ' these controls.
        Form_dotmatris_8x16.bir2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bir128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.iki128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.uc128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dort128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.bes64.RightToLeft = RightToLeft.No
        ' A dot whose effective RightToLeft is already No raises no RightToLeftChanged event.
        ' Handlers see only the dots whose value this block actually changes.
        Form_dotmatris_8x16.bes128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.alti128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.yedi128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.sekiz128.RightToLeft = RightToLeft.No
        ' From dokuz onward, this block must list the same eight extra groups as the image block,
        ' suffix for suffix. Otherwise those rows keep a stale RightToLeft after a clear.
        Form_dotmatris_8x16.dokuz0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.dokuz128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.on128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbir128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.oniki128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onuc128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.ondort128.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes64.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onbes128.RightToLeft = RightToLeft.No
        ' The onalti group closes both blocks. A seventeenth group would need its eight lines
        ' added after onalti128 in the image block and after onalti128 here.
        Form_dotmatris_8x16.onalti0.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti2.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti4.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti8.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti16.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti32.RightToLeft = RightToLeft.No
        Form_dotmatris_8x16.onalti64.RightToLeft = RightToLeft.No
        ' After this line the 128 dots hold dotpasif10 and No together. The routine neither shows
        ' nor refreshes the form, so repainting waits for the message loop and a hidden instance
        ' stays hidden.
        Form_dotmatris_8x16.onalti128.RightToLeft = RightToLeft.No
    End Sub

End Module
